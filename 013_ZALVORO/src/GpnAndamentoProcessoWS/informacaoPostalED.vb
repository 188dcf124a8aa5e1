' Holds one record exchanged with a web service as XML, mapping twenty-five ordered elements onto
' typed properties and notifying listeners whenever a property is assigned. XmlSerializer reads
' and writes the public properties in the sequence fixed by each Order value, from 0 to 24, and
' writes the child elements without a namespace prefix. Each value-typed element has a Boolean
' ...Specified partner, excluded from the XML itself, that decides whether the element is written
' and records whether it was present when read. Every setter stores into its private backing field
' first and then calls RaisePropertyChanged, so the field already holds the new value when
' PropertyChanged fires.
Namespace GpnAndamentoProcessoWS
    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class informacaoPostalED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields such as this one have no Specified partner; XmlSerializer leaves the
        ''' element out when the value is Nothing and writes it otherwise.
        ''' </summary>
        Private areaSedexField As String

        Private arquivoField As String

        ''' <summary>
        ''' Being an Integer, this field starts at 0, and that 0 cannot be told apart from a
        ''' transmitted zero, which is why the flag below exists.
        ''' </summary>
        Private cepDestinatarioField As Integer

        ''' <summary>
        ''' Starts as False, so a new object emits no cepDestinatario element until this flag is set
        ''' to True, whatever value is held in the field above.
        ''' </summary>
        Private cepDestinatarioFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds only -128 to 127; under Visual Basic's default integer checks, converting a
        ''' value outside that range into this type raises OverflowException before it reaches the
        ''' setter.
        ''' </summary>
        Private codGddOrigEndField As SByte

        Private codGddOrigEndFieldSpecified As Boolean

        ''' <summary>
        ''' Short limits this value to -32768 through 32767.
        ''' </summary>
        Private codGddRetornoSedexField As Short

        Private codGddRetornoSedexFieldSpecified As Boolean

        ''' <summary>
        ''' Long gives a 64-bit signed range, wider than the Integer fields around it.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' A reference type with no Specified partner: Nothing leaves the element out on write, and
        ''' an absent element leaves the field Nothing after a read.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date fields start at Date.MinValue; that default is written only if the matching flag is
        ''' True, so a caller must set both the value and the flag to send a date.
        ''' </summary>
        Private dthArquivoField As Date

        Private dthArquivoFieldSpecified As Boolean

        Private dthPostagemField As Date

        Private dthPostagemFieldSpecified As Boolean

        Private dthRetornoField As Date

        Private dthRetornoFieldSpecified As Boolean

        Private dthSedexField As Date

        Private dthSedexFieldSpecified As Boolean

        ''' <summary>
        ''' The three destination strings that follow are independent; nothing here checks that they
        ''' are filled together.
        ''' </summary>
        Private enderecoDestinatarioField As String

        Private municipioDestinatarioField As String

        Private nomeDestinatarioField As String

        ''' <summary>
        ''' This field and the one at 60 are separate values; no code in the class relates one to
        ''' the other or checks their order.
        ''' </summary>
        Private nrSequencialImpressaoField As Integer

        Private nrSequencialImpressaoFieldSpecified As Boolean

        Private nrSequencialImpressaoFinalField As Integer

        Private nrSequencialImpressaoFinalFieldSpecified As Boolean

        Private nroIntInfPostalField As Integer

        Private nroIntInfPostalFieldSpecified As Boolean

        ''' <summary>
        ''' Another SByte, so the same -128 to 127 limit applies.
        ''' </summary>
        Private nroPaginasField As SByte

        Private nroPaginasFieldSpecified As Boolean

        ''' <summary>
        ''' Long, like codProcessoPenalidadeField, with its own flag at 74.
        ''' </summary>
        Private nroSedexField As Long

        Private nroSedexFieldSpecified As Boolean

        Private nsaField As Integer

        Private nsaFieldSpecified As Boolean

        Private placaVeicOrigEndField As String

        ''' <summary>
        ''' SByte, with the same -128 to 127 range and its own Specified flag at 84.
        ''' </summary>
        Private qtdTentativasField As SByte

        Private qtdTentativasFieldSpecified As Boolean

        Private sedexFormatadoField As String

        Private serieARField As String

        ''' <summary>
        ''' The declaration order of the fields has no effect on the XML; the Order values on the
        ''' properties alone fix the element sequence.
        ''' </summary>
        Private ufDestinatarioField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property areaSedex() As String
            Get
                ' Returns the backing field as stored, with no conversion, trimming or validation.
                Return Me.areaSedexField
            End Get
            Set(ByVal value As String)
                Me.areaSedexField = value
                ' Raised after the assignment so a handler reading areaSedex sees the new value;
                ' it also fires when the same value is assigned again, so handlers must tolerate
                ' repeats.
                Me.RaisePropertyChanged("areaSedex")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property arquivo() As String
            Get
                Return Me.arquivoField
            End Get
            Set(ByVal value As String)
                Me.arquivoField = value
                Me.RaisePropertyChanged("arquivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property cepDestinatario() As Integer
            Get
                ' Returns 0 both when the element was absent and when a zero was sent; check
                ' cepDestinatarioSpecified to tell the two apart.
                Return Me.cepDestinatarioField
            End Get
            Set(ByVal value As Integer)
                Me.cepDestinatarioField = value
                ' Assigning cepDestinatario leaves cepDestinatarioSpecified untouched; for
                ' example, assigning 1000 alone still produces XML with no cepDestinatario
                ' element.
                Me.RaisePropertyChanged("cepDestinatario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cepDestinatarioSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML, while XmlSerializer recognises the
                ' member-plus-Specified name pattern and consults it when deciding whether to
                ' write cepDestinatario.
                Return Me.cepDestinatarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' During deserialization XmlSerializer calls this setter with True when the
                ' element is present, so PropertyChanged can fire for flags as well as values.
                Me.cepDestinatarioFieldSpecified = value
                Me.RaisePropertyChanged("cepDestinatarioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codGddOrigEnd() As SByte
            Get
                Return Me.codGddOrigEndField
            End Get
            Set(ByVal value As SByte)
                ' The value is stored even when the flag is False; it is only left out of the XML,
                ' not discarded.
                Me.codGddOrigEndField = value
                Me.RaisePropertyChanged("codGddOrigEnd")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddOrigEndSpecified() As Boolean
            Get
                Return Me.codGddOrigEndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddOrigEndFieldSpecified = value
                ' Same pairing as cepDestinatarioSpecified: only a True value here causes
                ' codGddOrigEnd to be written.
                Me.RaisePropertyChanged("codGddOrigEndSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property codGddRetornoSedex() As Short
            Get
                Return Me.codGddRetornoSedexField
            End Get
            Set(ByVal value As Short)
                ' Stored as Short; a caller passing a wider type must keep it within the Short
                ' range.
                Me.codGddRetornoSedexField = value
                Me.RaisePropertyChanged("codGddRetornoSedex")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddRetornoSedexSpecified() As Boolean
            Get
                Return Me.codGddRetornoSedexFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddRetornoSedexFieldSpecified = value
                Me.RaisePropertyChanged("codGddRetornoSedexSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                ' Like every value property here, setting this does not switch its Specified flag
                ' to True.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Must be True for codProcessoPenalidade to appear in the outgoing XML.
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' Stores the reference as given; this class does not copy or inspect the sessionED
                ' object.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property dthArquivo() As Date
            Get
                Return Me.dthArquivoField
            End Get
            Set(ByVal value As Date)
                ' With no DataType set on the attribute, XmlSerializer writes this Date in its
                ' default dateTime form.
                Me.dthArquivoField = value
                Me.RaisePropertyChanged("dthArquivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthArquivoSpecified() As Boolean
            Get
                Return Me.dthArquivoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Leaving this False keeps the Date.MinValue default out of the XML.
                Me.dthArquivoFieldSpecified = value
                Me.RaisePropertyChanged("dthArquivoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property dthPostagem() As Date
            Get
                Return Me.dthPostagemField
            End Get
            Set(ByVal value As Date)
                ' Same store-then-notify pattern as dthArquivo, with its own flag at 267.
                Me.dthPostagemField = value
                Me.RaisePropertyChanged("dthPostagem")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthPostagemSpecified() As Boolean
            Get
                Return Me.dthPostagemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthPostagemFieldSpecified = value
                Me.RaisePropertyChanged("dthPostagemSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property dthRetorno() As Date
            Get
                Return Me.dthRetornoField
            End Get
            Set(ByVal value As Date)
                ' Paired with dthRetornoSpecified; both must be set for the date to be written.
                Me.dthRetornoField = value
                Me.RaisePropertyChanged("dthRetorno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthRetornoSpecified() As Boolean
            Get
                Return Me.dthRetornoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthRetornoFieldSpecified = value
                Me.RaisePropertyChanged("dthRetornoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property dthSedex() As Date
            Get
                Return Me.dthSedexField
            End Get
            Set(ByVal value As Date)
                ' Paired with dthSedexSpecified in the same way as the other dates.
                Me.dthSedexField = value
                Me.RaisePropertyChanged("dthSedex")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthSedexSpecified() As Boolean
            Get
                Return Me.dthSedexFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthSedexFieldSpecified = value
                Me.RaisePropertyChanged("dthSedexSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property enderecoDestinatario() As String
            Get
                Return Me.enderecoDestinatarioField
            End Get
            Set(ByVal value As String)
                ' No Specified flag, so assigning Nothing is how this element is removed from the
                ' output.
                Me.enderecoDestinatarioField = value
                Me.RaisePropertyChanged("enderecoDestinatario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property municipioDestinatario() As String
            Get
                Return Me.municipioDestinatarioField
            End Get
            Set(ByVal value As String)
                ' Behaves like enderecoDestinatario: Nothing omits the element.
                Me.municipioDestinatarioField = value
                Me.RaisePropertyChanged("municipioDestinatario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nomeDestinatario() As String
            Get
                Return Me.nomeDestinatarioField
            End Get
            Set(ByVal value As String)
                ' Behaves like enderecoDestinatario: Nothing omits the element.
                Me.nomeDestinatarioField = value
                Me.RaisePropertyChanged("nomeDestinatario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property nrSequencialImpressao() As Integer
            Get
                Return Me.nrSequencialImpressaoField
            End Get
            Set(ByVal value As Integer)
                ' Written only when nrSequencialImpressaoSpecified is True.
                Me.nrSequencialImpressaoField = value
                Me.RaisePropertyChanged("nrSequencialImpressao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nrSequencialImpressaoSpecified() As Boolean
            Get
                Return Me.nrSequencialImpressaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nrSequencialImpressaoFieldSpecified = value
                Me.RaisePropertyChanged("nrSequencialImpressaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property nrSequencialImpressaoFinal() As Integer
            Get
                Return Me.nrSequencialImpressaoFinalField
            End Get
            Set(ByVal value As Integer)
                ' Set independently of nrSequencialImpressao; this class keeps no rule linking the
                ' two.
                Me.nrSequencialImpressaoFinalField = value
                Me.RaisePropertyChanged("nrSequencialImpressaoFinal")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nrSequencialImpressaoFinalSpecified() As Boolean
            Get
                Return Me.nrSequencialImpressaoFinalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nrSequencialImpressaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("nrSequencialImpressaoFinalSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set(ByVal value As Integer)
                ' Written only when nroIntInfPostalSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set(ByVal value As SByte)
                ' Any SByte, including negative values, is accepted without a check.
                Me.nroPaginasField = value
                Me.RaisePropertyChanged("nroPaginas")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroPaginasSpecified() As Boolean
            Get
                Return Me.nroPaginasFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroPaginasFieldSpecified = value
                Me.RaisePropertyChanged("nroPaginasSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property nroSedex() As Long
            Get
                Return Me.nroSedexField
            End Get
            Set(ByVal value As Long)
                ' Written only when nroSedexSpecified is True; sedexFormatado, a separate string,
                ' is not derived from this value by any code here.
                Me.nroSedexField = value
                Me.RaisePropertyChanged("nroSedex")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroSedexSpecified() As Boolean
            Get
                Return Me.nroSedexFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroSedexFieldSpecified = value
                Me.RaisePropertyChanged("nroSedexSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property nsa() As Integer
            Get
                Return Me.nsaField
            End Get
            Set(ByVal value As Integer)
                ' Written only when nsaSpecified is True.
                Me.nsaField = value
                Me.RaisePropertyChanged("nsa")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nsaSpecified() As Boolean
            Get
                Return Me.nsaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nsaFieldSpecified = value
                Me.RaisePropertyChanged("nsaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property placaVeicOrigEnd() As String
            Get
                Return Me.placaVeicOrigEndField
            End Get
            Set(ByVal value As String)
                ' String with no flag, so Nothing omits the element.
                Me.placaVeicOrigEndField = value
                Me.RaisePropertyChanged("placaVeicOrigEnd")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property qtdTentativas() As SByte
            Get
                Return Me.qtdTentativasField
            End Get
            Set(ByVal value As SByte)
                ' Any SByte from -128 to 127 is stored as given, with no lower bound enforced.
                Me.qtdTentativasField = value
                Me.RaisePropertyChanged("qtdTentativas")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdTentativasSpecified() As Boolean
            Get
                Return Me.qtdTentativasFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Must be True for qtdTentativas to be written.
                Me.qtdTentativasFieldSpecified = value
                Me.RaisePropertyChanged("qtdTentativasSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property sedexFormatado() As String
            Get
                Return Me.sedexFormatadoField
            End Get
            Set(ByVal value As String)
                ' Stored as given; nothing here formats it from other properties.
                Me.sedexFormatadoField = value
                Me.RaisePropertyChanged("sedexFormatado")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property serieAR() As String
            Get
                Return Me.serieARField
            End Get
            Set(ByVal value As String)
                ' String with no flag, so Nothing omits the element.
                Me.serieARField = value
                Me.RaisePropertyChanged("serieAR")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property ufDestinatario() As String
            Get
                Return Me.ufDestinatarioField
            End Get
            Set(ByVal value As String)
                ' Last element in the Order sequence, at 24, so it is written after all the
                ' others.
                Me.ufDestinatarioField = value
                Me.RaisePropertyChanged("ufDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' Implements ties this event to INotifyPropertyChanged, so data-binding code that watches
        ''' the interface receives the notifications raised by the setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise notifications for properties it adds; every
        ''' setter in this class passes its own property name as a literal string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed;
            ' handlers run synchronously on the thread that assigned the property, and a new
            ' argument object is created for each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
