' Holds two XML data classes, editalED and documentoArmazenadoED, whose public properties each map
' to one child element of a namespaced XML type, written in the sequence set by each Order value.
' Every property wraps a private backing field, and every setter stores the value and then calls
' the class's RaisePropertyChanged, so bound listeners hear each assignment. Most value-typed
' members have a paired ...Specified Boolean that XmlSerializer checks: the element is written
' only when its flag is True, and reading XML that contains the element sets the flag.
' documentoArmazenadoED holds an editalED by reference, so a serialized document nests the
' edital's elements inside its own. Neither setter of a pair touches the other, so callers must
' set both the value and its flag.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnAlteraDataEventoWS

    ''' <summary>
    ''' Serializable allows runtime serialization of the instance as well as XML.
    ''' DebuggerStepThrough makes the debugger step over these accessors. XmlType places the type in
    ''' the service namespace, while each child element is Unqualified and carries no namespace
    ''' prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/")> _
    Public Class editalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts at 0. Its flag below starts False, so a new instance emits no anoEdital element
        ''' until the flag is set, even if this field has been assigned.
        ''' </summary>
        Private anoEditalField As Integer

        ''' <summary>
        ''' Companion flag read by XmlSerializer through the anoEditalSpecified property. False
        ''' means the element is left out on write. On read, the flag stays False when the element
        ''' is absent.
        ''' </summary>
        Private anoEditalFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no Specified flag. XmlSerializer leaves out a Nothing string and
        ''' writes an empty string as an empty element, so the receiver can tell those two cases
        ''' apart.
        ''' </summary>
        Private arquivoPublicacaoField As String

        Private clientePublicacaoField As String

        Private codEditalFormatadoField As String

        ''' <summary>
        ''' Short holds -32768 to 32767. Incoming XML with a value outside that range makes
        ''' deserialization of the whole object fail rather than truncate.
        ''' </summary>
        Private codGddMotGeracaoEditalField As Short

        Private codGddMotGeracaoEditalFieldSpecified As Boolean

        Private codGddSituacEditalField As Short

        Private codGddSituacEditalFieldSpecified As Boolean

        ''' <summary>
        ''' Reference to a sessionED. When it is Nothing the dadosSessao element is omitted. When
        ''' set, the sessionED's own members are nested under that element.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date fields default to Date.MinValue. Only the paired Specified flag decides whether
        ''' that default reaches the XML.
        ''' </summary>
        Private dataFimField As Date

        Private dataFimFieldSpecified As Boolean

        Private dataInicioField As Date

        Private dataInicioFieldSpecified As Boolean

        Private dthCancelamentoField As Date

        Private dthCancelamentoFieldSpecified As Boolean

        Private dthConfirmacaoField As Date

        Private dthConfirmacaoFieldSpecified As Boolean

        Private dthEnvioPublicacaoField As Date

        Private dthEnvioPublicacaoFieldSpecified As Boolean

        Private dthGeracaoField As Date

        Private dthGeracaoFieldSpecified As Boolean

        Private dthPublicacaoField As Date

        Private dthPublicacaoFieldSpecified As Boolean

        Private localPublicacaoField As String

        Private nroIntEditalField As Integer

        Private nroIntEditalFieldSpecified As Boolean

        Private nroIntTipoDocField As Integer

        Private nroIntTipoDocFieldSpecified As Boolean

        Private observacaoField As String

        ''' <summary>
        ''' Array of processoPenalidadeED items. Nothing and an empty array both produce no elements
        ''' on write.
        ''' </summary>
        Private processoPenalidadeListaField() As processoPenalidadeED

        Private qtdGeradaField As Integer

        Private qtdGeradaFieldSpecified As Boolean

        Private qtdResumidaProcessosField As Integer

        Private qtdResumidaProcessosFieldSpecified As Boolean

        Private seqEditalField As Integer

        Private seqEditalFieldSpecified As Boolean

        Private siglaSistemaField As String

        ''' <summary>
        ''' Boolean with a flag, so three states exist in XML: absent (flag False), false, or true.
        ''' Setting situacaoAtual = False with the flag True writes an explicit false element.
        ''' </summary>
        Private situacaoAtualField As Boolean

        Private situacaoAtualFieldSpecified As Boolean

        ''' <summary>
        ''' The backing field for a property that shares its name with its type tipoDocumentoED.
        ''' Nothing here omits the element.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED

        ''' <summary>
        ''' Order 0 makes anoEdital the first element. Once any member carries Order, XmlSerializer
        ''' requires every serialized public member to carry a distinct one, so a new property needs
        ''' its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property anoEdital() As Integer
            Get
                Return Me.anoEditalField
            End Get
            Set(ByVal value As Integer)
                Me.anoEditalField = value
                ' Fires on every assignment, even when the new value equals the old one, because
                ' the setter does no comparison.
                Me.RaisePropertyChanged("anoEdital")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with anoEdital
        ''' purely by the "&lt;member&gt;Specified" naming pattern, so renaming either side breaks
        ''' the pairing silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoEditalSpecified() As Boolean
            Get
                Return Me.anoEditalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoEditalFieldSpecified = value
                Me.RaisePropertyChanged("anoEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1: written right after anoEdital, whether or not anoEdital itself is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property arquivoPublicacao() As String
            Get
                Return Me.arquivoPublicacaoField
            End Get
            Set(ByVal value As String)
                Me.arquivoPublicacaoField = value
                Me.RaisePropertyChanged("arquivoPublicacao")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. Reference-typed, so omitted when Nothing, with no companion flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property clientePublicacao() As String
            Get
                Return Me.clientePublicacaoField
            End Get
            Set(ByVal value As String)
                Me.clientePublicacaoField = value
                Me.RaisePropertyChanged("clientePublicacao")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. Holds text as given. No format is checked or built here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codEditalFormatado() As String
            Get
                Return Me.codEditalFormatadoField
            End Get
            Set(ByVal value As String)
                Me.codEditalFormatadoField = value
                Me.RaisePropertyChanged("codEditalFormatado")
            End Set
        End Property

        ''' <summary>
        ''' Order 4. Written only when codGddMotGeracaoEditalSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property codGddMotGeracaoEdital() As Short
            Get
                Return Me.codGddMotGeracaoEditalField
            End Get
            Set(ByVal value As Short)
                Me.codGddMotGeracaoEditalField = value
                Me.RaisePropertyChanged("codGddMotGeracaoEdital")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True by callers that assign codGddMotGeracaoEdital before sending, or the
        ''' code is dropped from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddMotGeracaoEditalSpecified() As Boolean
            Get
                Return Me.codGddMotGeracaoEditalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddMotGeracaoEditalFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotGeracaoEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 5. Short-typed like the motive code above, with the same range limit on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property codGddSituacEdital() As Short
            Get
                Return Me.codGddSituacEditalField
            End Get
            Set(ByVal value As Short)
                Me.codGddSituacEditalField = value
                Me.RaisePropertyChanged("codGddSituacEdital")
            End Set
        End Property

        ''' <summary>
        ''' Flag for codGddSituacEdital. Deserialization sets it True when the element is present in
        ''' the incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddSituacEditalSpecified() As Boolean
            Get
                Return Me.codGddSituacEditalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddSituacEditalFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Assigning a new sessionED raises PropertyChanged here. Changes made later inside that
        ''' sessionED are not reported through this object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:dateTime. The Date's Kind decides whether a UTC marker, an offset or
        ''' neither appears in the text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property dataFim() As Date
            Get
                Return Me.dataFimField
            End Get
            Set(ByVal value As Date)
                Me.dataFimField = value
                Me.RaisePropertyChanged("dataFim")
            End Set
        End Property

        ''' <summary>
        ''' Example: set dataFim to a date but leave this False, and no dataFim element is written,
        ''' so the receiver sees the end date as missing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataFimSpecified() As Boolean
            Get
                Return Me.dataFimFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataFimFieldSpecified = value
                Me.RaisePropertyChanged("dataFimSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 8 follows dataFim. Nothing here checks that dataInicio is not after dataFim.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property dataInicio() As Date
            Get
                Return Me.dataInicioField
            End Get
            Set(ByVal value As Date)
                Me.dataInicioField = value
                Me.RaisePropertyChanged("dataInicio")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dataInicio. It is independent of dataFimSpecified, so either date may be sent
        ''' alone.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataInicioSpecified() As Boolean
            Get
                Return Me.dataInicioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataInicioFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 9. Holds Date.MinValue until assigned. Only its flag gates output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set(ByVal value As Date)
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthCancelamento. Reading an instance that was never flagged returns
        ''' Date.MinValue from the value property.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 10. Same value-plus-flag pattern as the other date members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property dthConfirmacao() As Date
            Get
                Return Me.dthConfirmacaoField
            End Get
            Set(ByVal value As Date)
                Me.dthConfirmacaoField = value
                Me.RaisePropertyChanged("dthConfirmacao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthConfirmacao. Independent of all other flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthConfirmacaoSpecified() As Boolean
            Get
                Return Me.dthConfirmacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthConfirmacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthConfirmacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 11. It is written between dthConfirmacao and dthGeracao in the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property dthEnvioPublicacao() As Date
            Get
                Return Me.dthEnvioPublicacaoField
            End Get
            Set(ByVal value As Date)
                Me.dthEnvioPublicacaoField = value
                Me.RaisePropertyChanged("dthEnvioPublicacao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthEnvioPublicacao. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEnvioPublicacaoSpecified() As Boolean
            Get
                Return Me.dthEnvioPublicacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthEnvioPublicacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEnvioPublicacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 12. Value kept as a Date, including time of day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property dthGeracao() As Date
            Get
                Return Me.dthGeracaoField
            End Get
            Set(ByVal value As Date)
                Me.dthGeracaoField = value
                Me.RaisePropertyChanged("dthGeracao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthGeracao. Set automatically when deserialized XML contains the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthGeracaoSpecified() As Boolean
            Get
                Return Me.dthGeracaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthGeracaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 13, the last of the date members in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property dthPublicacao() As Date
            Get
                Return Me.dthPublicacaoField
            End Get
            Set(ByVal value As Date)
                Me.dthPublicacaoField = value
                Me.RaisePropertyChanged("dthPublicacao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthPublicacao. Clearing it suppresses the element without resetting the stored
        ''' date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthPublicacaoSpecified() As Boolean
            Get
                Return Me.dthPublicacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthPublicacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthPublicacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 14. String, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property localPublicacao() As String
            Get
                Return Me.localPublicacaoField
            End Get
            Set(ByVal value As String)
                Me.localPublicacaoField = value
                Me.RaisePropertyChanged("localPublicacao")
            End Set
        End Property

        ''' <summary>
        ''' Order 15. Integer with a companion flag, so a value of 0 can still be sent explicitly
        ''' when the flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEditalField = value
                Me.RaisePropertyChanged("nroIntEdital")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntEdital. Independent of nroIntTipoDocSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntEditalSpecified() As Boolean
            Get
                Return Me.nroIntEditalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 16. Stored separately from the tipoDocumentoED reference, and nothing here keeps
        ''' the two consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntTipoDoc. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 17. Free text, no length or content check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set(ByVal value As String)
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array, rather than XmlArray, writes no wrapper: three items become
        ''' three sibling processoPenalidadeLista elements. IsNullable makes a Nothing item appear
        ''' as an element with xsi:nil="true" instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)> _
        Public Property processoPenalidadeLista() As processoPenalidadeED()
            Get
                ' Returns the stored array itself. Replacing an item inside it changes this object
                ' without raising PropertyChanged, and only assigning a new array notifies
                ' listeners.
                Return Me.processoPenalidadeListaField
            End Get
            Set(ByVal value As processoPenalidadeED())
                Me.processoPenalidadeListaField = value
                Me.RaisePropertyChanged("processoPenalidadeLista")
            End Set
        End Property

        ''' <summary>
        ''' Order 19. Integer gated by qtdGeradaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property qtdGerada() As Integer
            Get
                Return Me.qtdGeradaField
            End Get
            Set(ByVal value As Integer)
                Me.qtdGeradaField = value
                Me.RaisePropertyChanged("qtdGerada")
            End Set
        End Property

        ''' <summary>
        ''' Flag for qtdGerada. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdGeradaSpecified() As Boolean
            Get
                Return Me.qtdGeradaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdGeradaFieldSpecified = value
                Me.RaisePropertyChanged("qtdGeradaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 20. Nothing here ties this count to the length of processoPenalidadeLista.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property qtdResumidaProcessos() As Integer
            Get
                Return Me.qtdResumidaProcessosField
            End Get
            Set(ByVal value As Integer)
                Me.qtdResumidaProcessosField = value
                Me.RaisePropertyChanged("qtdResumidaProcessos")
            End Set
        End Property

        ''' <summary>
        ''' Flag for qtdResumidaProcessos. It must be set for a zero count to be transmitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdResumidaProcessosSpecified() As Boolean
            Get
                Return Me.qtdResumidaProcessosFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdResumidaProcessosFieldSpecified = value
                Me.RaisePropertyChanged("qtdResumidaProcessosSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 21. Integer gated by seqEditalSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property seqEdital() As Integer
            Get
                Return Me.seqEditalField
            End Get
            Set(ByVal value As Integer)
                Me.seqEditalField = value
                Me.RaisePropertyChanged("seqEdital")
            End Set
        End Property

        ''' <summary>
        ''' Flag for seqEdital. Deserialization sets it when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property seqEditalSpecified() As Boolean
            Get
                Return Me.seqEditalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seqEditalFieldSpecified = value
                Me.RaisePropertyChanged("seqEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 22. String with no flag, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property siglaSistema() As String
            Get
                Return Me.siglaSistemaField
            End Get
            Set(ByVal value As String)
                Me.siglaSistemaField = value
                Me.RaisePropertyChanged("siglaSistema")
            End Set
        End Property

        ''' <summary>
        ''' Order 23. Defaults to False, which is only written when situacaoAtualSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property situacaoAtual() As Boolean
            Get
                Return Me.situacaoAtualField
            End Get
            Set(ByVal value As Boolean)
                Me.situacaoAtualField = value
                Me.RaisePropertyChanged("situacaoAtual")
            End Set
        End Property

        ''' <summary>
        ''' Flag for situacaoAtual. It lets the XML distinguish an unknown state from an explicit
        ''' false.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property situacaoAtualSpecified() As Boolean
            Get
                Return Me.situacaoAtualFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.situacaoAtualFieldSpecified = value
                Me.RaisePropertyChanged("situacaoAtualSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 24 makes this the last element of editalED. A new member appended after it needs
        ''' Order 25 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set(ByVal value As tipoDocumentoED)
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged. Listeners receive the property name passed by each
        ''' setter, which matches the property's own name, including the ...Specified properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise notifications for their own members. Handlers run
        ''' synchronously on the setting thread after the field is already stored, so an exception
        ''' thrown by a handler leaves the new value in place and propagates out of the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. A fresh event-args object is built for each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same serialization setup as editalED, in the same XML namespace, so both types can appear in
    ''' one message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class documentoArmazenadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short holds -32768 to 32767. Out-of-range incoming values fail deserialization.
        ''' </summary>
        Private codGddSitDocArmazenadoField As Short

        Private codGddSitDocArmazenadoFieldSpecified As Boolean

        ''' <summary>
        ''' Long allows 64-bit values. It is written only when codUsuImpSpecified is True.
        ''' </summary>
        Private codUsuImpField As Long

        Private codUsuImpFieldSpecified As Boolean

        ''' <summary>
        ''' Held per document, separately from any sessionED inside editalED. The two references are
        ''' not kept in sync here.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date.MinValue until assigned. Output is gated by its flag.
        ''' </summary>
        Private dthExclusaoField As Date

        Private dthExclusaoFieldSpecified As Boolean

        Private dthImpField As Date

        Private dthImpFieldSpecified As Boolean

        Private dthInclusaoField As Date

        Private dthInclusaoFieldSpecified As Boolean

        Private dthSubstituicaoField As Date

        Private dthSubstituicaoFieldSpecified As Boolean

        ''' <summary>
        ''' Whole editalED nested inside this document. On write, its own Specified flags and Order
        ''' values govern its child elements.
        ''' </summary>
        Private editalEDField As editalED

        ''' <summary>
        ''' Long value paired with idRepositorioFieldSpecified.
        ''' </summary>
        Private idRepositorioField As Long

        Private idRepositorioFieldSpecified As Boolean

        ''' <summary>
        ''' String with no flag. Its value is stored as given, with no format check.
        ''' </summary>
        Private indImpressoField As String

        ''' <summary>
        ''' Reference type, so it is omitted when Nothing, with no flag.
        ''' </summary>
        Private informacaoPostalEDField As informacaoPostalED

        ''' <summary>
        ''' Boolean without a Specified companion, so it is written on every serialization, as false
        ''' when never assigned.
        ''' </summary>
        Private marcarSegundaViaField As Boolean

        ''' <summary>
        ''' Integer paired with nroIntDocArmazenadoFieldSpecified.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer

        Private nroIntDocArmazenadoFieldSpecified As Boolean

        ''' <summary>
        ''' Separate from editalED.nroIntEdital. Assigning one does not update the other.
        ''' </summary>
        Private nroIntEditalField As Integer

        Private nroIntEditalFieldSpecified As Boolean

        ''' <summary>
        ''' Stored apart from informacaoPostalED and not checked against it.
        ''' </summary>
        Private nroIntInfPostalField As Integer

        Private nroIntInfPostalFieldSpecified As Boolean

        ''' <summary>
        ''' Stored apart from the tipoDocumentoED reference and not checked against it.
        ''' </summary>
        Private nroIntTipoDocField As Integer

        Private nroIntTipoDocFieldSpecified As Boolean

        Private siglaOrgImpField As String

        Private tipoDocumentoEDField As tipoDocumentoED

        ''' <summary>
        ''' Order 0 starts this type's element sequence. Every serialized member of this class needs
        ''' a distinct Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddSitDocArmazenado() As Short
            Get
                Return Me.codGddSitDocArmazenadoField
            End Get
            Set(ByVal value As Short)
                Me.codGddSitDocArmazenadoField = value
                Me.RaisePropertyChanged("codGddSitDocArmazenado")
            End Set
        End Property

        ''' <summary>
        ''' Excluded from XML by XmlIgnore. It controls whether codGddSitDocArmazenado is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddSitDocArmazenadoSpecified() As Boolean
            Get
                Return Me.codGddSitDocArmazenadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddSitDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("codGddSitDocArmazenadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. A Long written as its decimal text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codUsuImp() As Long
            Get
                Return Me.codUsuImpField
            End Get
            Set(ByVal value As Long)
                Me.codUsuImpField = value
                Me.RaisePropertyChanged("codUsuImp")
            End Set
        End Property

        ''' <summary>
        ''' Flag for codUsuImp. It must be True for a 0 to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codUsuImpSpecified() As Boolean
            Get
                Return Me.codUsuImpFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codUsuImpFieldSpecified = value
                Me.RaisePropertyChanged("codUsuImpSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. Replacing the session object notifies, but edits inside it do not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. Same Date-plus-flag pattern as editalED's dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dthExclusao() As Date
            Get
                Return Me.dthExclusaoField
            End Get
            Set(ByVal value As Date)
                Me.dthExclusaoField = value
                Me.RaisePropertyChanged("dthExclusao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthExclusao. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthExclusaoSpecified() As Boolean
            Get
                Return Me.dthExclusaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthExclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthExclusaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 4. Gated by dthImpSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dthImp() As Date
            Get
                Return Me.dthImpField
            End Get
            Set(ByVal value As Date)
                Me.dthImpField = value
                Me.RaisePropertyChanged("dthImp")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthImp. Independent of indImpresso, so nothing here forces the two to agree.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthImpSpecified() As Boolean
            Get
                Return Me.dthImpFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthImpFieldSpecified = value
                Me.RaisePropertyChanged("dthImpSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 5. Gated by dthInclusaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set(ByVal value As Date)
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthInclusao. Set on read when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 6. Gated by dthSubstituicaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dthSubstituicao() As Date
            Get
                Return Me.dthSubstituicaoField
            End Get
            Set(ByVal value As Date)
                Me.dthSubstituicaoField = value
                Me.RaisePropertyChanged("dthSubstituicao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthSubstituicao. Clearing it hides the date without resetting it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthSubstituicaoSpecified() As Boolean
            Get
                Return Me.dthSubstituicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthSubstituicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSubstituicaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Assigning a different editalED raises PropertyChanged here. Property changes inside the
        ''' nested editalED raise only on that object, so listeners interested in both must
        ''' subscribe to each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property editalED() As editalED
            Get
                Return Me.editalEDField
            End Get
            Set(ByVal value As editalED)
                Me.editalEDField = value
                Me.RaisePropertyChanged("editalED")
            End Set
        End Property

        ''' <summary>
        ''' Order 8. Long gated by idRepositorioSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property idRepositorio() As Long
            Get
                Return Me.idRepositorioField
            End Get
            Set(ByVal value As Long)
                Me.idRepositorioField = value
                Me.RaisePropertyChanged("idRepositorio")
            End Set
        End Property

        ''' <summary>
        ''' Flag for idRepositorio. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property idRepositorioSpecified() As Boolean
            Get
                Return Me.idRepositorioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idRepositorioFieldSpecified = value
                Me.RaisePropertyChanged("idRepositorioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 9. String, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set(ByVal value As String)
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property

        ''' <summary>
        ''' Order 10. Nested object, serialized with its own members when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set(ByVal value As informacaoPostalED)
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property

        ''' <summary>
        ''' Order 11. Always emitted, since XmlSerializer finds no marcarSegundaViaSpecified to
        ''' consult.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property marcarSegundaVia() As Boolean
            Get
                Return Me.marcarSegundaViaField
            End Get
            Set(ByVal value As Boolean)
                Me.marcarSegundaViaField = value
                Me.RaisePropertyChanged("marcarSegundaVia")
            End Set
        End Property

        ''' <summary>
        ''' Order 12. Integer gated by its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntDocArmazenado. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 13. Written from this object's own field, not taken from editalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEditalField = value
                Me.RaisePropertyChanged("nroIntEdital")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntEdital here. It is separate from the flag of the same name inside
        ''' editalED.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntEditalSpecified() As Boolean
            Get
                Return Me.nroIntEditalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 14. Integer gated by nroIntInfPostalSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntInfPostal. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntInfPostalSpecified() As Boolean
            Get
                Return Me.nroIntInfPostalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntInfPostalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfPostalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 15. Written from this object's own field, not taken from tipoDocumentoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntTipoDoc. Defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 16. String, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property siglaOrgImp() As String
            Get
                Return Me.siglaOrgImpField
            End Get
            Set(ByVal value As String)
                Me.siglaOrgImpField = value
                Me.RaisePropertyChanged("siglaOrgImp")
            End Set
        End Property

        ''' <summary>
        ''' Order 17, the last element of documentoArmazenadoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set(ByVal value As tipoDocumentoED)
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property

        ''' <summary>
        ''' Subscribers receive this document as the sender. Events from the nested editalED carry
        ''' that editalED as the sender instead.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same synchronous behaviour as in editalED: the field is assigned before handlers run,
        ''' and a handler exception escapes the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
