Option Strict On
Option Explicit On

Imports System

Namespace GpnEventoWS
    
    ''' <summary>
    ''' Data object for one letter, exchanged as XML with the penalty-events service through
    ''' XmlSerializer. Every setter stores the value and then raises PropertyChanged, so Windows
    ''' Forms bindings and other listeners see each change. Every serialized property carries an
    ''' explicit Order. XmlSerializer rejects a type where some serialized members have an Order and
    ''' others lack one, so any new element property needs an Order too. The Order values also set
    ''' the element sequence the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class oficioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-type field that has a matching ...FieldSpecified Boolean works as an optional
        ''' element. A value type cannot be Nothing, so the flag is the only thing that separates
        ''' "absent" from zero or Date.MinValue.
        ''' </summary>
        Private anoOficioField As Short
        
        ''' <summary>
        ''' XmlSerializer sets anoOficioSpecified through its public setter while reading a reply,
        ''' so this field changes during deserialization and that setter's PropertyChanged fires. A
        ''' freshly deserialized object normally has no subscribers yet, so nobody is notified at
        ''' that point.
        ''' </summary>
        Private anoOficioFieldSpecified As Boolean
        
        ''' <summary>
        ''' The setter stores the caller's array reference as is, and the getter returns that same
        ''' reference. Changing the array's bytes in place alters this object without raising
        ''' PropertyChanged.
        ''' </summary>
        Private assinaturaField() As Byte
        
        ''' <summary>
        ''' Independent of assinaturaField. Nothing in this class keeps the two signature forms
        ''' consistent, so each must be set on its own.
        ''' </summary>
        Private assinaturaBase64Field As String
        
        ''' <summary>
        ''' Kept apart from assinaturaTituloField and usuarioAssinaturaField. No member here builds
        ''' a signature block from them, so each one travels as its own element.
        ''' </summary>
        Private assinaturaNomeField As String
        
        Private assinaturaTituloField As String
        
        ''' <summary>
        ''' A plain String with no length limit in this class. Whatever the caller assigns is what
        ''' the serializer writes.
        ''' </summary>
        Private assuntoField As String
        
        ''' <summary>
        ''' Held as a number, so leading zeros are lost: 00123 is stored and sent as 123.
        ''' </summary>
        Private cepField As Integer
        
        ''' <summary>
        ''' Stored apart from cepField. Clearing this flag leaves the last postal number in memory,
        ''' and the cep getter still returns it.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        Private clienteAssinaturaField As String
        
        ''' <summary>
        ''' Short maps to xs:short, so only -32768 to 32767 fit. Under Option Strict an Integer must
        ''' be narrowed with CShort, and CShort(40000) throws OverflowException before the setter is
        ''' reached.
        ''' </summary>
        Private codGddSituacOfiField As Short
        
        Private codGddSituacOfiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer maps to xs:int, covering -2147483648 to 2147483647.
        ''' </summary>
        Private codIndivKgid251dField As Integer
        
        Private codIndivKgid251dFieldSpecified As Boolean
        
        ''' <summary>
        ''' A number like cepField, so any leading zeros are gone once it is stored. Nothing here
        ''' ties it to nomeMunicipioField.
        ''' </summary>
        Private codMunicField As Integer
        
        Private codMunicFieldSpecified As Boolean
        
        Private codOficioFormatadoField As String
        
        ''' <summary>
        ''' Long maps to xs:long and is written as plain decimal digits with no grouping. For
        ''' example, 1234567890123 is written as 1234567890123.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, so letters, separators and leading zeros are kept exactly as assigned. This
        ''' differs from the numeric identifier fields.
        ''' </summary>
        Private codigoBoField As String
        
        ''' <summary>
        ''' Nested objects are held by reference. Changing a member inside one does not raise
        ''' PropertyChanged here; only assigning a new reference does.
        ''' </summary>
        Private condutorGpnEDField As condutorGpnED
        
        ''' <summary>
        ''' The field type is controlePropriedadesOrg, but the XML element is named after the
        ''' property, controlePropriedades. Renaming the property renames the element, while
        ''' renaming the type does not.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private coordenadorCCSCField As String
        
        Private coordenadorCPMField As String
        
        ''' <summary>
        ''' Any RTF control text in this field is only a String to the serializer. It goes out as
        ''' escaped element content, with nothing parsed or checked.
        ''' </summary>
        Private corpoOficioRTFField As String
        
        ''' <summary>
        ''' A Long keeps no leading zeros: 01234567890 is held and sent as 1234567890.
        ''' </summary>
        Private cpfField As Long
        
        ''' <summary>
        ''' Independent of cpfField. Reading cpf without first checking this flag cannot tell a
        ''' stored 0 from a value the service never sent.
        ''' </summary>
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference to a sessionED. Assigning the same instance to several letters writes its
        ''' content once inside each serialized letter.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Text held apart from varaEDField and nroIntVaraField. Setting one never fills or clears
        ''' the others.
        ''' </summary>
        Private descrVaraField As String
        
        Private destVocativoField As String
        
        ''' <summary>
        ''' Held apart from nomeDestinatarioField and destinatarioEmailField. Each one is serialized
        ''' only from its own value.
        ''' </summary>
        Private destinatarioField As String
        
        Private destinatarioEmailField As String
        
        Private divisaoOrganizacaoField As String
        
        ''' <summary>
        ''' Unrelated in code to nroIntDocArmazenadoField. One can be present while the other is
        ''' Nothing or unflagged.
        ''' </summary>
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        ''' <summary>
        ''' Each Date field maps to xs:dateTime. The DateTimeKind of the assigned value decides
        ''' whether a time-zone offset is written.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        ''' <summary>
        ''' After a reply is read, this stays False when the element was missing. It becomes True
        ''' only through the setter the serializer calls.
        ''' </summary>
        Private dthCancelamentoFieldSpecified As Boolean
        
        Private dthFimPenaBincoField As Date
        
        Private dthFimPenaBincoFieldSpecified As Boolean
        
        Private dthGeracaoFimField As Date
        
        ''' <summary>
        ''' Flags the end of the generation range separately from dthGeracaoIniFieldSpecified. A
        ''' range can therefore go out with only one bound.
        ''' </summary>
        Private dthGeracaoFimFieldSpecified As Boolean
        
        Private dthGeracaoIniField As Date
        
        Private dthGeracaoIniFieldSpecified As Boolean
        
        Private dthInicioPenaBincoField As Date
        
        Private dthInicioPenaBincoFieldSpecified As Boolean
        
        Private dthSolicitadaField As Date
        
        Private dthSolicitadaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of the start and end date fields. This class does not compute one
        ''' from the others or check that they agree.
        ''' </summary>
        Private duracaoMesesField As Integer
        
        ''' <summary>
        ''' Starts False, so a month count assigned without also setting this flag never reaches the
        ''' XML.
        ''' </summary>
        Private duracaoMesesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text stored apart from the logradouro fields. Nothing here builds an address from
        ''' its parts or splits one.
        ''' </summary>
        Private enderecoField As String
        
        ''' <summary>
        ''' Both this field and individuoKgid251EDMontagemOficioField have the same type but are
        ''' separate references. They may point at one instance or at two, and the class does
        ''' nothing to relate them.
        ''' </summary>
        Private individuoKgid251EDField As individuoKgid251ED
        
        ''' <summary>
        ''' Serialized under its own element name, individuoKgid251EDMontagemOficio, right after
        ''' individuoKgid251ED. Setting it to Nothing omits only this element.
        ''' </summary>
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
        ''' A numeric reference kept with its own Specified flag. It is not derived from
        ''' documentoArmazenadoEDField.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of seqOficioField, anoOficioField and codOficioFormatadoField. Nothing
        ''' recomputes any of them when this changes.
        ''' </summary>
        Private nroIntOficioField As Integer
        
        Private nroIntOficioFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long like cpfField, so it covers -9223372036854775808 to 9223372036854775807. It is
        ''' written as decimal digits only when its flag is True.
        ''' </summary>
        Private nroSPDField As Long
        
        Private nroSPDFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, unlike nroSPDField, so a value with leading zeros or letters is kept as typed.
        ''' </summary>
        Private nroSedexField As String
        
        Private nroTermoCircunsField As String
        
        Private numeroPECField As String
        
        Private oficioRequerenteField As String
        
        Private organizacaoField As String
        
        Private orgaoDestinoField As String
        
        Private rgCondutorField As String
        
        ''' <summary>
        ''' The sequence number carries its own Specified flag. A value of 0 is sent once that flag
        ''' is True.
        ''' </summary>
        Private seqOficioField As Integer
        
        Private seqOficioFieldSpecified As Boolean
        
        Private setorOrganizacaoField As String
        
        Private siglaOficioField As String
        
        Private solicitacaoField As String
        
        Private textoField As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit. Any value in that range is accepted
        ''' without further checks.
        ''' </summary>
        Private tipoDestinoField As SByte
        
        ''' <summary>
        ''' Starts False, so tipoDestino stays out of the XML on a new instance until this flag is
        ''' set.
        ''' </summary>
        Private tipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object kept apart from nroIntTipoDocField. Changing one leaves the other as it
        ''' was.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED
        
        Private tipoOrgaoField As String
        
        ''' <summary>
        ''' ufField, ufDestinoField and ufRgCondutorField are three unrelated strings. None is
        ''' checked for length, case or content.
        ''' </summary>
        Private ufField As String
        
        Private ufDestinoField As String
        
        Private ufRgCondutorField As String
        
        Private usuarioAssinaturaField As String
        
        ''' <summary>
        ''' A nested object kept apart from nroIntVaraField and descrVaraField. No member copies
        ''' values between them.
        ''' </summary>
        Private varaEDField As varaED
        
        Private vocativoField As String
        
        ''' <summary>
        ''' Assigning anoOficio does not set anoOficioSpecified. While the flag is False, the
        ''' element is left out of the XML whatever the value is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoOficio() As Short
            Get
                ' XmlSerializer reads this getter while writing only after it has found
                ' anoOficioSpecified True. With the flag False, the stored value is never
                ' consulted.
                Return Me.anoOficioField
            End Get
            Set
                ' No range or sign check beyond the Short type. A value such as -1 is stored and,
                ' once flagged, sent as -1.
                Me.anoOficioField = value
                ' The field is assigned before the event is raised. A handler that reads anoOficio
                ' therefore sees the new value.
                Me.RaisePropertyChanged("anoOficio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer uses the xxxSpecified naming convention. On write, anoOficio is emitted
        ''' only when this is True. On read, it is set to True when the element is present.
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoOficioSpecified() As Boolean
            Get
                Return Me.anoOficioFieldSpecified
            End Get
            Set
                Me.anoOficioFieldSpecified = value
                ' Setting the value first and the flag second raises two separate events.
                ' Listeners see the new value for a moment while it is still marked absent.
                Me.RaisePropertyChanged("anoOficioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary: the byte array is written as Base64 text inside the element. Nothing omits
        ''' the element, and an empty array writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=1)>  _
        Public Property assinatura() As Byte()
            Get
                Return Me.assinaturaField
            End Get
            Set
                ' Base64 turns every 3 bytes into 4 characters, so the element text is 4 ×
                ' ceiling(n/3) characters long. A 3-byte array writes 4 characters, and a 4-byte
                ' array writes 8, ending in two '=' padding marks.
                Me.assinaturaField = value
                Me.RaisePropertyChanged("assinatura")
            End Set
        End Property
        
        ''' <summary>
        ''' String, array and object properties have no Specified flag. When the value is Nothing,
        ''' the element is omitted. An empty string is still written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property assinaturaBase64() As String
            Get
                ' Returned exactly as stored. It is not decoded here and not compared with the
                ' assinatura bytes.
                Return Me.assinaturaBase64Field
            End Get
            Set
                ' No Base64 validation happens here. Text that is not valid Base64 is stored and
                ' sent unchanged as ordinary string content.
                Me.assinaturaBase64Field = value
                Me.RaisePropertyChanged("assinaturaBase64")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the element takes the property's name. Renaming the property
        ''' changes the XML element name the service sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property assinaturaNome() As String
            Get
                Return Me.assinaturaNomeField
            End Get
            Set
                ' Stored without trimming. Leading and trailing spaces are kept and written into
                ' the element text.
                Me.assinaturaNomeField = value
                Me.RaisePropertyChanged("assinaturaNome")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places this element between assinaturaNome and assunto. The Order values run
        ''' from 0 to 72 without gaps and follow the ordinal (case-sensitive) order of the element
        ''' names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property assinaturaTitulo() As String
            Get
                Return Me.assinaturaTituloField
            End Get
            Set
                Me.assinaturaTituloField = value
                Me.RaisePropertyChanged("assinaturaTitulo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property assunto() As String
            Get
                Return Me.assuntoField
            End Get
            Set
                ' The XML writer escapes special characters. For example, "A & B" goes out as "A
                ' &amp; B" and reads back as "A & B", so callers must not escape it themselves.
                Me.assuntoField = value
                Me.RaisePropertyChanged("assunto")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: cep = 0 with cepSpecified False sends no cep element. cep = 90000000 with
        ''' cepSpecified False also sends nothing. Only cepSpecified = True sends the value, and
        ''' then even 0 is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                ' Under Option Strict a Long needs CInt before it can be assigned here. CInt on a
                ' value above 2147483647 throws OverflowException, so this setter never runs.
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True together with cep before sending. Otherwise the assigned postal value
        ''' is silently dropped from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                ' Does not touch cepField. Setting this True on a new instance therefore sends cep
                ' as 0.
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class relates it to usuarioAssinatura. Both are free strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property clienteAssinatura() As String
            Get
                Return Me.clienteAssinaturaField
            End Get
            Set
                Me.clienteAssinaturaField = value
                Me.RaisePropertyChanged("clienteAssinatura")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified writes the element without a namespace of its own. The enclosing type
        ''' itself uses the namespace set by XmlTypeAttribute on the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codGddSituacOfi() As Short
            Get
                Return Me.codGddSituacOfiField
            End Get
            Set
                ' Only the Short type limits this value. The setter accepts any number in range,
                ' including negatives.
                Me.codGddSituacOfiField = value
                Me.RaisePropertyChanged("codGddSituacOfi")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this flag only by its name, the value property's name plus
        ''' "Specified". If only one of the pair is renamed, the flag is no longer used and
        ''' codGddSituacOfi is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacOfiSpecified() As Boolean
            Get
                Return Me.codGddSituacOfiFieldSpecified
            End Get
            Set
                Me.codGddSituacOfiFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacOfiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is written as xs:int only when codIndivKgid251dSpecified is True. It is not
        ''' linked to the individuoKgid251ED objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codIndivKgid251d() As Integer
            Get
                Return Me.codIndivKgid251dField
            End Get
            Set
                ' No cross-check with individuoKgid251ED or individuoKgid251EDMontagemOficio. Any
                ' Integer is stored as is.
                Me.codIndivKgid251dField = value
                Me.RaisePropertyChanged("codIndivKgid251d")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251dSpecified() As Boolean
            Get
                Return Me.codIndivKgid251dFieldSpecified
            End Get
            Set
                Me.codIndivKgid251dFieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251dSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Once codMunicSpecified is True, 0 is sent like any other code. Nothing here compares the
        ''' number with nomeMunicipio.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property codMunic() As Integer
            Get
                Return Me.codMunicField
            End Get
            Set
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as received. It is not built here from anoOficio, seqOficio, siglaOficio or
        ''' nroIntOficio, so a change to those fields leaves this string as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property codOficioFormatado() As String
            Get
                Return Me.codOficioFormatadoField
            End Get
            Set
                Me.codOficioFormatadoField = value
                Me.RaisePropertyChanged("codOficioFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Range -9223372036854775808 to 9223372036854775807. Any value in that range is stored
        ''' without checks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' Defaults to False, so codProcessoPenalidade stays out of a new request until this is set
        ''' True.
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
        ''' Free text with no format rule in this class. An empty string is still sent as an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' The element shares its name with the type. That type's own serialization attributes
        ''' decide the child elements under it, and nothing here links it to nomeCondutor or
        ''' rgCondutor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property condutorGpnED() As condutorGpnED
            Get
                Return Me.condutorGpnEDField
            End Get
            Set
                Me.condutorGpnEDField = value
                Me.RaisePropertyChanged("condutorGpnED")
            End Set
        End Property
        
        ''' <summary>
        ''' Held by reference like the other nested objects. Assigning Nothing removes the
        ''' controlePropriedades element from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        ''' coordenadorCCSC and coordenadorCPM are two separate strings with consecutive Orders, 16
        ''' and 17.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property coordenadorCCSC() As String
            Get
                Return Me.coordenadorCCSCField
            End Get
            Set
                Me.coordenadorCCSCField = value
                Me.RaisePropertyChanged("coordenadorCCSC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property coordenadorCPM() As String
            Get
                Return Me.coordenadorCPMField
            End Get
            Set
                Me.coordenadorCPMField = value
                Me.RaisePropertyChanged("coordenadorCPM")
            End Set
        End Property
        
        ''' <summary>
        ''' Braces and backslashes are not special in XML, so RTF control words pass through
        ''' unchanged. Only characters like &lt; and &amp; get escaped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property corpoOficioRTF() As String
            Get
                Return Me.corpoOficioRTFField
            End Get
            Set
                ' Stored apart from texto. Neither string is derived from the other.
                Me.corpoOficioRTFField = value
                Me.RaisePropertyChanged("corpoOficioRTF")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as every numeric field here: the value reaches the XML only when cpfSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                ' A negative value is accepted here and, once cpfSpecified is True, written with
                ' its minus sign.
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written inside every serialized letter whenever it is not Nothing. Order 20 places it
        ''' between cpf and descrVara.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        ''' A description string with no link to varaED or nroIntVara in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
        ''' destVocativo and vocativo are two separate strings. Setting one leaves the other
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property destVocativo() As String
            Get
                Return Me.destVocativoField
            End Get
            Set
                Me.destVocativoField = value
                Me.RaisePropertyChanged("destVocativo")
            End Set
        End Property
        
        ''' <summary>
        ''' Held apart from nomeDestinatario and orgaoDestino. Each element is written from its own
        ''' value only.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property destinatario() As String
            Get
                Return Me.destinatarioField
            End Get
            Set
                Me.destinatarioField = value
                Me.RaisePropertyChanged("destinatario")
            End Set
        End Property
        
        ''' <summary>
        ''' No address format check is made. Any string, even one without '@', is stored and sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property destinatarioEmail() As String
            Get
                Return Me.destinatarioEmailField
            End Get
            Set
                Me.destinatarioEmailField = value
                Me.RaisePropertyChanged("destinatarioEmail")
            End Set
        End Property
        
        ''' <summary>
        ''' divisaoOrganizacao, organizacao and setorOrganizacao are three independent strings. No
        ''' member composes or checks them together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property divisaoOrganizacao() As String
            Get
                Return Me.divisaoOrganizacaoField
            End Get
            Set
                Me.divisaoOrganizacaoField = value
                Me.RaisePropertyChanged("divisaoOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object, Order 26. The nroIntDocArmazenado number is not taken from it or copied
        ''' into it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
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
        ''' When dthCancelamentoSpecified is False, the field keeps whatever value it had, usually
        ''' Date.MinValue. That value means "not sent", not a real date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading a reply, check this flag before using dthCancelamento. An absent element
        ''' leaves the Date at its default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' xs:dateTime carries both date and time. Any time of day stored here is sent along with
        ''' the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property dthFimPenaBinco() As Date
            Get
                Return Me.dthFimPenaBincoField
            End Get
            Set
                Me.dthFimPenaBincoField = value
                Me.RaisePropertyChanged("dthFimPenaBinco")
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged separately from dthInicioPenaBincoSpecified. A period can be sent with only one
        ''' end present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Not checked against dthGeracaoIni. An end earlier than the start is accepted and sent as
        ''' is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property dthGeracaoFim() As Date
            Get
                Return Me.dthGeracaoFimField
            End Get
            Set
                Me.dthGeracaoFimField = value
                Me.RaisePropertyChanged("dthGeracaoFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of dthGeracaoIniSpecified. Setting one flag does not set the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Assigned and sent exactly as given. No rounding to a whole day is done.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property dthGeracaoIni() As Date
            Get
                Return Me.dthGeracaoIniField
            End Get
            Set
                Me.dthGeracaoIniField = value
                Me.RaisePropertyChanged("dthGeracaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthGeracaoIniSpecified() As Boolean
            Get
                Return Me.dthGeracaoIniFieldSpecified
            End Get
            Set
                Me.dthGeracaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dthGeracaoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Not checked against dthFimPenaBinco or duracaoMeses. All three travel as separate
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property dthInicioPenaBinco() As Date
            Get
                Return Me.dthInicioPenaBincoField
            End Get
            Set
                Me.dthInicioPenaBincoField = value
                Me.RaisePropertyChanged("dthInicioPenaBinco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioPenaBincoSpecified() As Boolean
            Get
                Return Me.dthInicioPenaBincoFieldSpecified
            End Get
            Set
                Me.dthInicioPenaBincoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioPenaBincoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date.MinValue can be assigned like any other date. With dthSolicitadaSpecified True it
        ''' is written as a real timestamp and not treated as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property dthSolicitada() As Date
            Get
                Return Me.dthSolicitadaField
            End Get
            Set
                Me.dthSolicitadaField = value
                Me.RaisePropertyChanged("dthSolicitada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' No lower bound is checked. A count of 0 or -3 is stored and, once flagged, sent as is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property duracaoMeses() As Integer
            Get
                Return Me.duracaoMesesField
            End Get
            Set
                Me.duracaoMesesField = value
                Me.RaisePropertyChanged("duracaoMeses")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property duracaoMesesSpecified() As Boolean
            Get
                Return Me.duracaoMesesFieldSpecified
            End Get
            Set
                Me.duracaoMesesFieldSpecified = value
                Me.RaisePropertyChanged("duracaoMesesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from logradouro, logradouroNumero and logradouroComplemento. Changing those
        ''' does not update this text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 35, directly before individuoKgid251EDMontagemOficio. Assigning Nothing drops only
        ''' this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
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
        ''' Same type as individuoKgid251ED, but serialized as its own element with Order 36. A
        ''' shared instance is written out twice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property individuoKgid251EDMontagemOficio() As individuoKgid251ED
            Get
                Return Me.individuoKgid251EDMontagemOficioField
            End Get
            Set
                Me.individuoKgid251EDMontagemOficioField = value
                Me.RaisePropertyChanged("individuoKgid251EDMontagemOficio")
            End Set
        End Property
        
        ''' <summary>
        ''' A free string with no length or case rule in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property iniciaisDR() As String
            Get
                Return Me.iniciaisDRField
            End Get
            Set
                Me.iniciaisDRField = value
                Me.RaisePropertyChanged("iniciaisDR")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property logradouroComplemento() As String
            Get
                Return Me.logradouroComplementoField
            End Get
            Set
                Me.logradouroComplementoField = value
                Me.RaisePropertyChanged("logradouroComplemento")
            End Set
        End Property
        
        ''' <summary>
        ''' A String, so a number with letters such as 12A is kept whole. A numeric type would
        ''' reject it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property logradouroNumero() As String
            Get
                Return Me.logradouroNumeroField
            End Get
            Set
                Me.logradouroNumeroField = value
                Me.RaisePropertyChanged("logradouroNumero")
            End Set
        End Property
        
        ''' <summary>
        ''' Held apart from condutorGpnED and rgCondutor. The name is not read from the nested
        ''' object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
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
        ''' Stored apart from destinatario. Both can be set, and both are then written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property nomeDestinatario() As String
            Get
                Return Me.nomeDestinatarioField
            End Get
            Set
                Me.nomeDestinatarioField = value
                Me.RaisePropertyChanged("nomeDestinatario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' nroAutosProc and nroDI are strings, so any separators or leading zeros in them are
        ''' preserved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property nroAutosProc() As String
            Get
                Return Me.nroAutosProcField
            End Get
            Set
                Me.nroAutosProcField = value
                Me.RaisePropertyChanged("nroAutosProc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property nroDI() As String
            Get
                Return Me.nroDIField
            End Get
            Set
                Me.nroDIField = value
                Me.RaisePropertyChanged("nroDI")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when nroIntDocArmazenadoSpecified is True. A flagged 0 is sent as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Its flag works independently of seqOficioSpecified and anoOficioSpecified. Any subset of
        ''' the three can be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property nroIntOficio() As Integer
            Get
                Return Me.nroIntOficioField
            End Get
            Set
                Me.nroIntOficioField = value
                Me.RaisePropertyChanged("nroIntOficio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOficioSpecified() As Boolean
            Get
                Return Me.nroIntOficioFieldSpecified
            End Get
            Set
                Me.nroIntOficioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOficioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A number kept apart from the tipoDocumentoED object. Nothing keeps the two in agreement.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A numeric code stored alongside the tipoOrgao string. Neither is derived from the other
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A numeric code with its own Specified flag. Changing it leaves varaED and descrVara as
        ''' they were.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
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
        
        ''' <summary>
        ''' The value goes out only with nroSPDSpecified True. Any Long, negative ones included, is
        ''' accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property nroSPD() As Long
            Get
                Return Me.nroSPDField
            End Get
            Set
                Me.nroSPDField = value
                Me.RaisePropertyChanged("nroSPD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSPDSpecified() As Boolean
            Get
                Return Me.nroSPDFieldSpecified
            End Get
            Set
                Me.nroSPDFieldSpecified = value
                Me.RaisePropertyChanged("nroSPDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String identifier, so its text, including any letters, is sent exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property nroSedex() As String
            Get
                Return Me.nroSedexField
            End Get
            Set
                Me.nroSedexField = value
                Me.RaisePropertyChanged("nroSedex")
            End Set
        End Property
        
        ''' <summary>
        ''' nroTermoCircuns and numeroPEC are plain strings with no format checks in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property nroTermoCircuns() As String
            Get
                Return Me.nroTermoCircunsField
            End Get
            Set
                Me.nroTermoCircunsField = value
                Me.RaisePropertyChanged("nroTermoCircuns")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property numeroPEC() As String
            Get
                Return Me.numeroPECField
            End Get
            Set
                Me.numeroPECField = value
                Me.RaisePropertyChanged("numeroPEC")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, Order 55. It is written only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property oficioRequerente() As String
            Get
                Return Me.oficioRequerenteField
            End Get
            Set
                Me.oficioRequerenteField = value
                Me.RaisePropertyChanged("oficioRequerente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property organizacao() As String
            Get
                Return Me.organizacaoField
            End Get
            Set
                Me.organizacaoField = value
                Me.RaisePropertyChanged("organizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from ufDestino and tipoOrgao. Each is serialized from its own field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property orgaoDestino() As String
            Get
                Return Me.orgaoDestinoField
            End Get
            Set
                Me.orgaoDestinoField = value
                Me.RaisePropertyChanged("orgaoDestino")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name only with ufRgCondutor. No code checks that both are set together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property rgCondutor() As String
            Get
                Return Me.rgCondutorField
            End Get
            Set
                Me.rgCondutorField = value
                Me.RaisePropertyChanged("rgCondutor")
            End Set
        End Property
        
        ''' <summary>
        ''' Not tied to nroIntOficio or anoOficio in this class. Any combination of values,
        ''' including duplicates, is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property seqOficio() As Integer
            Get
                Return Me.seqOficioField
            End Get
            Set
                Me.seqOficioField = value
                Me.RaisePropertyChanged("seqOficio")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set True, a seqOficio assigned in code is dropped from the request
        ''' while still readable in memory.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqOficioSpecified() As Boolean
            Get
                Return Me.seqOficioFieldSpecified
            End Get
            Set
                Me.seqOficioFieldSpecified = value
                Me.RaisePropertyChanged("seqOficioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
        Public Property setorOrganizacao() As String
            Get
                Return Me.setorOrganizacaoField
            End Get
            Set
                Me.setorOrganizacaoField = value
                Me.RaisePropertyChanged("setorOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' A String, so any abbreviation, empty text included, is accepted and written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property siglaOficio() As String
            Get
                Return Me.siglaOficioField
            End Get
            Set
                Me.siglaOficioField = value
                Me.RaisePropertyChanged("siglaOficio")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, Order 62. It is not linked to dthSolicitada.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property solicitacao() As String
            Get
                Return Me.solicitacaoField
            End Get
            Set
                Me.solicitacaoField = value
                Me.RaisePropertyChanged("solicitacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Held apart from corpoOficioRTF. Both strings can be present in the same request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                Me.textoField = value
                Me.RaisePropertyChanged("texto")
            End Set
        End Property
        
        ''' <summary>
        ''' Needs tipoDestinoSpecified = True to be sent. The default 0 is otherwise
        ''' indistinguishable from "not set".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property tipoDestino() As SByte
            Get
                Return Me.tipoDestinoField
            End Get
            Set
                ' Under Option Strict an Integer needs CSByte. CSByte(200) throws
                ' OverflowException before this setter runs.
                Me.tipoDestinoField = value
                Me.RaisePropertyChanged("tipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDestinoSpecified() As Boolean
            Get
                Return Me.tipoDestinoFieldSpecified
            End Get
            Set
                Me.tipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("tipoDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object, Order 65. Replacing it raises PropertyChanged, while editing its members
        ''' does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
        Public Property tipoOrgao() As String
            Get
                Return Me.tipoOrgaoField
            End Get
            Set
                Me.tipoOrgaoField = value
                Me.RaisePropertyChanged("tipoOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' No length or case check. "ab" and "AB" are stored and sent exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)>  _
        Public Property ufDestino() As String
            Get
                Return Me.ufDestinoField
            End Get
            Set
                Me.ufDestinoField = value
                Me.RaisePropertyChanged("ufDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=69)>  _
        Public Property ufRgCondutor() As String
            Get
                Return Me.ufRgCondutorField
            End Get
            Set
                Me.ufRgCondutorField = value
                Me.RaisePropertyChanged("ufRgCondutor")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 70. It is not compared with assinaturaNome or clienteAssinatura.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)>  _
        Public Property usuarioAssinatura() As String
            Get
                Return Me.usuarioAssinaturaField
            End Get
            Set
                Me.usuarioAssinaturaField = value
                Me.RaisePropertyChanged("usuarioAssinatura")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every nested object here, it is replaced only by assignment. Listeners are not told
        ''' about edits made inside varaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=71)>  _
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
        ''' Order 72 makes this the last element written for a letter, directly after varaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=72)>  _
        Public Property vocativo() As String
            Get
                Return Me.vocativoField
            End Get
            Set
                Me.vocativoField = value
                Me.RaisePropertyChanged("vocativo")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is the INotifyPropertyChanged member that Windows Forms data binding
        ''' subscribes to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise the event for their own members.
        ''' propertyName must match the property's name exactly, because binding looks properties up
        ''' by that string. After a rename, the literal in the setter must change with it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised on every set, even when the new value equals the old one. With no
            ' subscribers, RaiseEvent does nothing. Handlers run synchronously on the setter's
            ' thread. An exception in a handler leaves the setter after the field has already been
            ' assigned.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
