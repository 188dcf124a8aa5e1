' Defines two XML data contracts: a stored-document record and the edital record it embeds. Each
' class keeps private backing fields behind public properties that XmlSerializer reads and writes
' in the element order given by each attribute's Order value. Every setter stores its value and
' then raises PropertyChanged with the property's own name, so listeners see each assignment,
' including the ones XmlSerializer makes while deserializing. Most value-type members are paired
' with an XmlIgnore'd Specified flag that decides whether their element is written at all, while
' reference-type members are left out simply by being Nothing. Both classes carry their own
' nroIntEdital, nroIntTipoDoc, tipoDocumentoED and dadosSessao, and no code here keeps those
' copies in step.
Namespace GpnQuantitativoGPTWS
''' <summary>
''' Serializable allows runtime binary serialization, and DebuggerStepThrough makes the debugger
''' step over these accessors. XmlTypeAttribute puts the schema type in the service's XML namespace.
''' Each child element is still written unqualified, because every property declares Form
''' Unqualified, so element names carry no namespace prefix.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
Public Class documentoArmazenadoED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for element Order 0. Being a Short, it reads as 0 until assigned, and on the
    ''' wire it goes out only when the companion flag below is True.
    ''' </summary>
    Private codGddSitDocArmazenadoField As Short

    ''' <summary>
    ''' Companion flag that XmlSerializer checks before writing codGddSitDocArmazenado and sets to
    ''' True when it reads that element. It defaults to False, so assigning codGddSitDocArmazenado =
    ''' 3 on a new object still produces no element until this flag is also set to True.
    ''' </summary>
    Private codGddSitDocArmazenadoFieldSpecified As Boolean

    Private codUsuImpField As Long

    Private codUsuImpFieldSpecified As Boolean

    ''' <summary>
    ''' Reference-typed fields like this one have no Specified partner. A Nothing value means no
    ''' element is written, and a missing element on read leaves the field Nothing.
    ''' </summary>
    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' Date defaults to Date.MinValue. While dthExclusaoFieldSpecified is False that default is
    ''' never sent, so a caller must set both the date and its flag to transmit the value.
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
    ''' Holds a nested editalED whose whole element tree is serialized inside this document's
    ''' editalED element. Changes made through that nested instance raise its own PropertyChanged
    ''' event, not this object's.
    ''' </summary>
    Private editalEDField As editalED

    Private idRepositorioField As Long

    Private idRepositorioFieldSpecified As Boolean

    ''' <summary>
    ''' Kept as text rather than Boolean. A Nothing value omits the element, while an empty string
    ''' still writes an empty element.
    ''' </summary>
    Private indImpressoField As String

    Private informacaoPostalEDField As informacaoPostalED

    ''' <summary>
    ''' The only Boolean here without a Specified partner, so XmlSerializer writes it every time,
    ''' emitting false when it was never set.
    ''' </summary>
    Private marcarSegundaViaField As Boolean

    Private nroIntDocArmazenadoField As Integer

    Private nroIntDocArmazenadoFieldSpecified As Boolean

    ''' <summary>
    ''' Separate from editalED.nroIntEdital. Assigning one does not change the other, so a caller
    ''' that sends both must put the same number in each.
    ''' </summary>
    Private nroIntEditalField As Integer

    Private nroIntEditalFieldSpecified As Boolean

    Private nroIntInfPostalField As Integer

    Private nroIntInfPostalFieldSpecified As Boolean

    ''' <summary>
    ''' Same pattern as its neighbours: the element for Order 15 appears only when
    ''' nroIntTipoDocFieldSpecified is True.
    ''' </summary>
    Private nroIntTipoDocField As Integer

    Private nroIntTipoDocFieldSpecified As Boolean

    ''' <summary>
    ''' String element at Order 16, omitted when Nothing; no length or format rule is applied here.
    ''' </summary>
    Private siglaOrgImpField As String

    Private tipoDocumentoEDField As tipoDocumentoED

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property codGddSitDocArmazenado() As Short
        Get
            ' Getters return the backing field with no defaulting. Reading a value-type property
            ' whose Specified flag is False therefore yields the type's default, here 0, rather
            ' than signalling absence.
            Return Me.codGddSitDocArmazenadoField
        End Get
        Set(ByVal value As Short)
            ' Setters assign first and notify second, so a PropertyChanged handler that reads
            ' codGddSitDocArmazenado already sees the new value.
            Me.codGddSitDocArmazenadoField = value
            ' The event fires on every assignment, even when the new value equals the old one. It
            ' leaves codGddSitDocArmazenadoSpecified untouched; that flag has its own setter and
            ' event.
            Me.RaisePropertyChanged("codGddSitDocArmazenado")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codGddSitDocArmazenadoSpecified() As Boolean
        Get
            ' XmlSerializer reads this getter while writing to decide whether the Order 0 element
            ' is emitted at all.
            Return Me.codGddSitDocArmazenadoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When deserializing, XmlSerializer calls this setter with True after reading the
            ' element. That raises a second PropertyChanged, named with the Specified suffix, in
            ' addition to the one raised by the value setter.
            Me.codGddSitDocArmazenadoFieldSpecified = value
            Me.RaisePropertyChanged("codGddSitDocArmazenadoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property codUsuImp() As Long
        Get
            ' Order 1 element. Long maps to xs:long, so values beyond Integer range round-trip
            ' without truncation, provided codUsuImpSpecified is True.
            Return Me.codUsuImpField
        End Get
        Set(ByVal value As Long)
            Me.codUsuImpField = value
            Me.RaisePropertyChanged("codUsuImp")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property dadosSessao() As sessionED
        Get
            ' Returns the shared reference, not a copy, so changes a caller makes to the returned
            ' sessionED are visible through this object without any notification here.
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property dthExclusao() As Date
        Get
            ' Written as xs:dateTime text when dthExclusaoSpecified is True. Setting a date
            ' without the flag leaves the element out of the output.
            Return Me.dthExclusaoField
        End Get
        Set(ByVal value As Date)
            Me.dthExclusaoField = value
            Me.RaisePropertyChanged("dthExclusao")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property dthImp() As Date
        Get
            ' Like every Date member here, dthImp has a Specified flag, so the same date-plus-flag
            ' rule applies before it reaches the wire.
            Return Me.dthImpField
        End Get
        Set(ByVal value As Date)
            Me.dthImpField = value
            Me.RaisePropertyChanged("dthImp")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property editalED() As editalED
        Get
            ' Returns the nested edital object by reference; Nothing here means no editalED
            ' element is written.
            Return Me.editalEDField
        End Get
        Set(ByVal value As editalED)
            Me.editalEDField = value
            Me.RaisePropertyChanged("editalED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property idRepositorio() As Long
        Get
            ' Order 8 element, sent only when idRepositorioSpecified is True; otherwise it reads
            ' as 0 on both sides.
            Return Me.idRepositorioField
        End Get
        Set(ByVal value As Long)
            Me.idRepositorioField = value
            Me.RaisePropertyChanged("idRepositorio")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property indImpresso() As String
        Get
            ' Returns whatever text was stored; no normalisation or validation of the indicator is
            ' done here.
            Return Me.indImpressoField
        End Get
        Set(ByVal value As String)
            Me.indImpressoField = value
            Me.RaisePropertyChanged("indImpresso")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property marcarSegundaVia() As Boolean
        Get
            ' Always part of the output, because no Specified flag exists for it.
            Return Me.marcarSegundaViaField
        End Get
        Set(ByVal value As Boolean)
            Me.marcarSegundaViaField = value
            Me.RaisePropertyChanged("marcarSegundaVia")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property nroIntDocArmazenado() As Integer
        Get
            ' Order 12 element. The XmlIgnore'd flag after it follows the same
            ' write-only-when-True rule as the others.
            Return Me.nroIntDocArmazenadoField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntDocArmazenadoField = value
            Me.RaisePropertyChanged("nroIntDocArmazenado")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
    Public Property nroIntEdital() As Integer
        Get
            ' Independent of editalED.nroIntEdital, as noted at the field; reading it does not
            ' consult the nested object.
            Return Me.nroIntEditalField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntEditalField = value
            Me.RaisePropertyChanged("nroIntEdital")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
    Public Property siglaOrgImp() As String
        Get
            ' Order 16 string element; Nothing omits it and an empty string writes an empty
            ' element.
            Return Me.siglaOrgImpField
        End Get
        Set(ByVal value As String)
            Me.siglaOrgImpField = value
            Me.RaisePropertyChanged("siglaOrgImp")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
    Public Property tipoDocumentoED() As tipoDocumentoED
        Get
            ' The property shares its name with its type, so code inside this class that uses
            ' tipoDocumentoED as an expression refers to the property, while the As clause still
            ' names the type.
            Return Me.tipoDocumentoEDField
        End Get
        Set(ByVal value As tipoDocumentoED)
            Me.tipoDocumentoEDField = value
            Me.RaisePropertyChanged("tipoDocumentoED")
        End Set
    End Property

    ''' <summary>
    ''' Declared with Implements, so handlers attached through the INotifyPropertyChanged interface
    ''' and handlers attached directly on this class receive the same event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so derived classes can notify for their own members. Every setter passes its name
    ''' as a string literal, so renaming a property also means changing that string, or listeners
    ''' will keep matching the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ' Handlers run synchronously before the setter returns, and an exception thrown by a
        ' handler propagates out of the assignment.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
Public Class editalED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' editalED follows the same pattern with twenty-five elements, Order 0 through 24, plus an
    ''' array of processoPenalidadeED. This Integer is written only when anoEditalFieldSpecified is
    ''' True.
    ''' </summary>
    Private anoEditalField As Integer

    Private anoEditalFieldSpecified As Boolean

    ''' <summary>
    ''' Text element at Order 1; Nothing omits it, and its contents are passed through unchanged.
    ''' </summary>
    Private arquivoPublicacaoField As String

    Private clientePublicacaoField As String

    ''' <summary>
    ''' Stored as received. Nothing here derives it from anoEdital or seqEdital, so it can differ
    ''' from them if they are changed separately.
    ''' </summary>
    Private codEditalFormatadoField As String

    ''' <summary>
    ''' Short code with its own Specified flag; both this and codGddSituacEditalField read as 0
    ''' until assigned.
    ''' </summary>
    Private codGddMotGeracaoEditalField As Short

    Private codGddMotGeracaoEditalFieldSpecified As Boolean

    Private codGddSituacEditalField As Short

    Private codGddSituacEditalFieldSpecified As Boolean

    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' dataFim and dataInicio are independent fields with separate flags. Nothing here requires
    ''' dataInicio to precede dataFim.
    ''' </summary>
    Private dataFimField As Date

    Private dataFimFieldSpecified As Boolean

    Private dataInicioField As Date

    Private dataInicioFieldSpecified As Boolean

    ''' <summary>
    ''' Cancellation, confirmation, send, generation and publication timestamps all use the same
    ''' date-plus-flag rule, so each must be marked Specified to be serialized.
    ''' </summary>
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

    ''' <summary>
    ''' Text element at Order 14, omitted when Nothing.
    ''' </summary>
    Private localPublicacaoField As String

    Private nroIntEditalField As Integer

    Private nroIntEditalFieldSpecified As Boolean

    Private nroIntTipoDocField As Integer

    Private nroIntTipoDocFieldSpecified As Boolean

    Private observacaoField As String

    ''' <summary>
    ''' Stored as an array, so adding an item means assigning a new array. Changing an element in
    ''' place raises no PropertyChanged on this object.
    ''' </summary>
    Private processoPenalidadeListaField() As processoPenalidadeED

    ''' <summary>
    ''' Both counts are stored as sent. Nothing here recomputes qtdGerada or qtdResumidaProcessos
    ''' from the length of processoPenalidadeLista.
    ''' </summary>
    Private qtdGeradaField As Integer

    Private qtdGeradaFieldSpecified As Boolean

    Private qtdResumidaProcessosField As Integer

    Private qtdResumidaProcessosFieldSpecified As Boolean

    ''' <summary>
    ''' Sequence number at Order 21, sent only with seqEditalFieldSpecified True.
    ''' </summary>
    Private seqEditalField As Integer

    Private seqEditalFieldSpecified As Boolean

    Private siglaSistemaField As String

    ''' <summary>
    ''' Unlike marcarSegundaVia in documentoArmazenadoED, this Boolean has a Specified flag. It can
    ''' therefore be absent from the XML, and then it reads as False, the same as an explicit false.
    ''' </summary>
    Private situacaoAtualField As Boolean

    Private situacaoAtualFieldSpecified As Boolean

    Private tipoDocumentoEDField As tipoDocumentoED

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property anoEdital() As Integer
        Get
            ' Returns 0 when the year was never set or was absent from the input. Check
            ' anoEditalSpecified to tell the two apart from a real value.
            Return Me.anoEditalField
        End Get
        Set(ByVal value As Integer)
            Me.anoEditalField = value
            Me.RaisePropertyChanged("anoEdital")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property codEditalFormatado() As String
        Get
            ' Returns the formatted code exactly as stored; see the field note about its link to
            ' anoEdital and seqEdital.
            Return Me.codEditalFormatadoField
        End Get
        Set(ByVal value As String)
            Me.codEditalFormatadoField = value
            Me.RaisePropertyChanged("codEditalFormatado")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property dadosSessao() As sessionED
        Get
            ' Holds a sessionED reference separate from the one in any documentoArmazenadoED that
            ' contains this edital. The two can point to different objects.
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("processoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)> _
    Public Property processoPenalidadeLista() As processoPenalidadeED()
        Get
            ' XmlElementAttribute rather than XmlArray means each item becomes its own
            ' processoPenalidadeLista sibling element, with no wrapper. For example, three items
            ' with the middle one Nothing produce three elements, and IsNullable True marks the
            ' second with xsi:nil.
            Return Me.processoPenalidadeListaField
        End Get
        Set(ByVal value As processoPenalidadeED())
            ' A Nothing array writes no elements at all. On read, XmlSerializer builds the array
            ' from the repeated elements and assigns it here, raising one PropertyChanged for the
            ' whole list.
            Me.processoPenalidadeListaField = value
            Me.RaisePropertyChanged("processoPenalidadeLista")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
    Public Property qtdGerada() As Integer
        Get
            ' Order 19 count, returned as 0 when it was never specified.
            Return Me.qtdGeradaField
        End Get
        Set(ByVal value As Integer)
            Me.qtdGeradaField = value
            Me.RaisePropertyChanged("qtdGerada")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
    Public Property siglaSistema() As String
        Get
            ' String element at Order 22, written only when not Nothing.
            Return Me.siglaSistemaField
        End Get
        Set(ByVal value As String)
            Me.siglaSistemaField = value
            Me.RaisePropertyChanged("siglaSistema")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
    Public Property situacaoAtual() As Boolean
        Get
            ' Returns False both for an explicit false and for an element that never arrived;
            ' situacaoAtualSpecified distinguishes the two.
            Return Me.situacaoAtualField
        End Get
        Set(ByVal value As Boolean)
            Me.situacaoAtualField = value
            Me.RaisePropertyChanged("situacaoAtual")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
    Public Property tipoDocumentoED() As tipoDocumentoED
        Get
            ' Returns the edital's own tipoDocumentoED reference, which is distinct from the one
            ' held by an enclosing documentoArmazenadoED unless a caller assigns the same object
            ' to both.
            Return Me.tipoDocumentoEDField
        End Get
        Set(ByVal value As tipoDocumentoED)
            Me.tipoDocumentoEDField = value
            Me.RaisePropertyChanged("tipoDocumentoED")
        End Set
    End Property

    ''' <summary>
    ''' Separate from the event in documentoArmazenadoED. A listener on a document is not told when
    ''' properties of its nested edital change, and has to subscribe to the nested instance itself.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same funnel as in documentoArmazenadoED: each setter passes its literal name. The Specified
    ''' setters pass names ending in Specified, so a listener filtering on a value property's name
    ''' will not see flag changes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Creates a new PropertyChangedEventArgs on each call, so frequent assignments, such as
        ' during deserialization of a long processoPenalidadeLista, allocate one argument object
        ' per setter call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
