' Defines a data class that XmlSerializer reads and writes as a flat XML record of strings,
' integers, dates and one nested sessionED element. Each value lives in a private backing field
' behind a property, and every setter stores the value and then raises PropertyChanged, so bound
' listeners see each assignment. Most value-typed members have a Boolean ...Specified partner,
' which the serializer checks before writing the element and sets to True when it reads the
' element back. Callers must set that flag themselves after assigning a value. The order of
' elements in the XML is fixed by the Order numbers 0 through 24 on the properties.
Namespace GpnQuantitativoGPTWS

#Region "informacaoPostalED"

    ''' <summary>
    ''' Serializable allows runtime serialization of the fields. XmlType places the type in its
    ''' namespace for XmlSerializer. DebuggerStepThrough makes the debugger step over the trivial
    ''' getters and setters, and DesignerCategory "code" keeps designers from treating the class as
    ''' a component. INotifyPropertyChanged is the only interface, and it is met by the event and
    ''' helper at the end of the class.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class informacaoPostalED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields have no Specified partner. When one holds Nothing, XmlSerializer omits its
        ''' element; when one is assigned, its element is written.
        ''' </summary>
        Private areaSedexField As String

        Private arquivoField As String

        ''' <summary>
        ''' An Integer defaults to 0, which looks the same as a real zero. The paired Specified
        ''' field records whether the value should be sent at all.
        ''' </summary>
        Private cepDestinatarioField As Integer

        ''' <summary>
        ''' This flag starts False. A new object therefore serializes without cepDestinatario, even
        ''' after a value is assigned, until cepDestinatarioSpecified is set to True.
        ''' </summary>
        Private cepDestinatarioFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds only -128 to 127, so a value such as 200 cannot be stored: CSByte(200)
        ''' throws OverflowException, and reading such text from XML into this field fails.
        ''' </summary>
        Private codGddOrigEndField As SByte

        Private codGddOrigEndFieldSpecified As Boolean

        ''' <summary>
        ''' Short limits this value to -32768 through 32767. Larger numbers must fail conversion
        ''' before they reach the setter.
        ''' </summary>
        Private codGddRetornoSedexField As Short

        Private codGddRetornoSedexFieldSpecified As Boolean

        ''' <summary>
        ''' A 64-bit Long, so codes beyond the Integer range fit here. It still needs its Specified
        ''' flag to be written out.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' This nested object has no Specified partner. The serializer writes its members as a
        ''' child element under the name dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Date defaults to DateTime.MinValue. Only the matching Specified flag tells an unset
        ''' date apart from one that was deliberately assigned.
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
        ''' Order 0 makes areaSedex the first child element. Because Order appears on every element
        ''' here, XmlSerializer requires it on any element property added later. Unqualified form
        ''' writes the element name without a namespace, while the type keeps its XmlType namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property areaSedex() As String
            Get
                Return Me.areaSedexField
            End Get
            Set(ByVal value As String)
                ' The field is stored before the event fires, so a handler that reads areaSedex
                ' already sees the new value.
                Me.areaSedexField = value
                ' The setter does not compare old and new values. Assigning the same string again
                ' still raises PropertyChanged.
                Me.RaisePropertyChanged("areaSedex")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property cepDestinatario() As Integer
            Get
                Return Me.cepDestinatarioField
            End Get
            Set(ByVal value As Integer)
                Me.cepDestinatarioField = value
                Me.RaisePropertyChanged("cepDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer matches the
        ''' memberSpecified name pattern: when the flag is False on writing, cepDestinatario is
        ''' skipped, and after reading it becomes True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cepDestinatarioSpecified() As Boolean
            Get
                Return Me.cepDestinatarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' The flag raises its own notification, separate from the value's. A caller that
                ' sets cepDestinatario and then this flag causes two PropertyChanged events.
                Me.cepDestinatarioFieldSpecified = value
                Me.RaisePropertyChanged("cepDestinatarioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 places this element after cepDestinatario and before codGddRetornoSedex,
        ''' whatever order the properties are assigned in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codGddOrigEnd() As SByte
            Get
                Return Me.codGddOrigEndField
            End Get
            Set(ByVal value As SByte)
                Me.codGddOrigEndField = value
                Me.RaisePropertyChanged("codGddOrigEnd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddOrigEndSpecified() As Boolean
            Get
                Return Me.codGddOrigEndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddOrigEndFieldSpecified = value
                Me.RaisePropertyChanged("codGddOrigEndSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The Short value and its flag follow the same pairing as the other numbers. If the flag
        ''' is left False, any value set here is lost when the object is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property codGddRetornoSedex() As Short
            Get
                Return Me.codGddRetornoSedexField
            End Get
            Set(ByVal value As Short)
                Me.codGddRetornoSedexField = value
                Me.RaisePropertyChanged("codGddRetornoSedex")
            End Set
        End Property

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

        ''' <summary>
        ''' Written only when codProcessoPenalidadeSpecified is True. On reading, a missing element
        ''' leaves the value at 0 and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 6 puts the nested session element between codProcessoPenalidade and dthArquivo in
        ''' the output.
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
        ''' XmlSerializer writes this Date as an xs:dateTime text value when dthArquivoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property dthArquivo() As Date
            Get
                Return Me.dthArquivoField
            End Get
            Set(ByVal value As Date)
                Me.dthArquivoField = value
                Me.RaisePropertyChanged("dthArquivo")
            End Set
        End Property

        ''' <summary>
        ''' Cleared by default. If a caller sets dthArquivo but not this flag, the date is silently
        ''' omitted from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthArquivoSpecified() As Boolean
            Get
                Return Me.dthArquivoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthArquivoFieldSpecified = value
                Me.RaisePropertyChanged("dthArquivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same Date and Specified pairing as dthArquivo, at position 8 in the element
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property dthPostagem() As Date
            Get
                Return Me.dthPostagemField
            End Get
            Set(ByVal value As Date)
                Me.dthPostagemField = value
                Me.RaisePropertyChanged("dthPostagem")
            End Set
        End Property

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

        ''' <summary>
        ''' Position 9. Its value and flag are independent of the other dates, and no setter checks
        ''' how the dates relate to each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property dthRetorno() As Date
            Get
                Return Me.dthRetornoField
            End Get
            Set(ByVal value As Date)
                Me.dthRetornoField = value
                Me.RaisePropertyChanged("dthRetorno")
            End Set
        End Property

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

        ''' <summary>
        ''' The last of the four Date members, at Order 10. Setting its flag to True with the
        ''' default date writes DateTime.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property dthSedex() As Date
            Get
                Return Me.dthSedexField
            End Get
            Set(ByVal value As Date)
                Me.dthSedexField = value
                Me.RaisePropertyChanged("dthSedex")
            End Set
        End Property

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

        ''' <summary>
        ''' A plain string at Order 11. Assigning Nothing removes the element from the next
        ''' serialization, with no flag to manage.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property enderecoDestinatario() As String
            Get
                Return Me.enderecoDestinatarioField
            End Get
            Set(ByVal value As String)
                Me.enderecoDestinatarioField = value
                Me.RaisePropertyChanged("enderecoDestinatario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property municipioDestinatario() As String
            Get
                Return Me.municipioDestinatarioField
            End Get
            Set(ByVal value As String)
                Me.municipioDestinatarioField = value
                Me.RaisePropertyChanged("municipioDestinatario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nomeDestinatario() As String
            Get
                Return Me.nomeDestinatarioField
            End Get
            Set(ByVal value As String)
                Me.nomeDestinatarioField = value
                Me.RaisePropertyChanged("nomeDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' No setter enforces any relationship between this value and nrSequencialImpressaoFinal.
        ''' Each is sent only when its own Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property nrSequencialImpressao() As Integer
            Get
                Return Me.nrSequencialImpressaoField
            End Get
            Set(ByVal value As Integer)
                Me.nrSequencialImpressaoField = value
                Me.RaisePropertyChanged("nrSequencialImpressao")
            End Set
        End Property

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

        ''' <summary>
        ''' Order 15, directly after nrSequencialImpressao, so the two values always appear next to
        ''' each other in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property nrSequencialImpressaoFinal() As Integer
            Get
                Return Me.nrSequencialImpressaoFinalField
            End Get
            Set(ByVal value As Integer)
                Me.nrSequencialImpressaoFinalField = value
                Me.RaisePropertyChanged("nrSequencialImpressaoFinal")
            End Set
        End Property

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

        ''' <summary>
        ''' An Integer at Order 16 that is serialized only when nroIntInfPostalSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property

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
        ''' As an SByte this value caps at 127. A count of 128 or more cannot be stored and throws
        ''' OverflowException at conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set(ByVal value As SByte)
                Me.nroPaginasField = value
                Me.RaisePropertyChanged("nroPaginas")
            End Set
        End Property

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

        ''' <summary>
        ''' A Long at Order 18. Its 64-bit range holds numbers that would overflow nsa's Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property nroSedex() As Long
            Get
                Return Me.nroSedexField
            End Get
            Set(ByVal value As Long)
                Me.nroSedexField = value
                Me.RaisePropertyChanged("nroSedex")
            End Set
        End Property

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

        ''' <summary>
        ''' An Integer with the usual Specified gate, at Order 19.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property nsa() As Integer
            Get
                Return Me.nsaField
            End Get
            Set(ByVal value As Integer)
                Me.nsaField = value
                Me.RaisePropertyChanged("nsa")
            End Set
        End Property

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

        ''' <summary>
        ''' A string with no Specified partner, at Order 20 between nsa and qtdTentativas.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property placaVeicOrigEnd() As String
            Get
                Return Me.placaVeicOrigEndField
            End Get
            Set(ByVal value As String)
                Me.placaVeicOrigEndField = value
                Me.RaisePropertyChanged("placaVeicOrigEnd")
            End Set
        End Property

        ''' <summary>
        ''' An SByte, so incrementing from 127 and storing the result back throws OverflowException
        ''' under VB's default overflow checking.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property qtdTentativas() As SByte
            Get
                Return Me.qtdTentativasField
            End Get
            Set(ByVal value As SByte)
                Me.qtdTentativasField = value
                Me.RaisePropertyChanged("qtdTentativas")
            End Set
        End Property

        ''' <summary>
        ''' Like the other flags, it must be set to True for qtdTentativas to be written.
        ''' Incrementing the count alone does not include it in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdTentativasSpecified() As Boolean
            Get
                Return Me.qtdTentativasFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdTentativasFieldSpecified = value
                Me.RaisePropertyChanged("qtdTentativasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A string at Order 22. No setter links it to nroSedex, so keeping the two consistent is
        ''' up to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property sedexFormatado() As String
            Get
                Return Me.sedexFormatadoField
            End Get
            Set(ByVal value As String)
                Me.sedexFormatadoField = value
                Me.RaisePropertyChanged("sedexFormatado")
            End Set
        End Property

        ''' <summary>
        ''' A string at Order 23. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property serieAR() As String
            Get
                Return Me.serieARField
            End Get
            Set(ByVal value As String)
                Me.serieARField = value
                Me.RaisePropertyChanged("serieAR")
            End Set
        End Property

        ''' <summary>
        ''' The last element, at Order 24. A new element needs a distinct Order value, such as 25,
        ''' to keep the sequence valid for XmlSerializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property ufDestinatario() As String
            Get
                Return Me.ufDestinatarioField
            End Get
            Set(ByVal value As String)
                Me.ufDestinatarioField = value
                Me.RaisePropertyChanged("ufDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' Implements the INotifyPropertyChanged contract. Every property setter in the class
        ''' raises this event through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can notify for their own members. The name passed must
        ''' exactly match a property name, or listeners matching by name will ignore it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is passed as the sender. RaiseEvent does nothing when no handler is attached, so
            ' setters still work on objects nobody is listening to.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

#End Region

End Namespace
