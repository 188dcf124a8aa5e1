' Holds one record of postal delivery data as a property bag that XmlSerializer maps to and from
' XML, and that reports every assignment through INotifyPropertyChanged. Each public property
' reads or writes one private backing field, and every setter stores the value before calling
' RaisePropertyChanged with that property's own name. Each value-type property is paired with an
' XmlIgnore'd ...Specified flag that decides whether its element is written. Reference-type
' properties have no flag and are left out when Nothing. The setters never touch the flags, so a
' caller that assigns a value-type property must also set its flag to True for the value to reach
' the XML.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnAlteraDataEventoWS

    ''' <summary>
    ''' Serializable allows runtime serialization of the fields, DebuggerStepThrough makes the
    ''' debugger step over the accessors, and DesignerCategory "code" keeps the class opening as
    ''' code rather than as a designer surface. XmlType places the type in the given namespace,
    ''' while every element below uses Form Unqualified, so child elements are written without a
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.example/")>  _
    Public Class informacaoPostalED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields start as Nothing, and XmlSerializer omits the element for a Nothing string
        ''' but writes an empty element for an empty string, so a receiver can tell the two apart.
        ''' </summary>
        Private areaSedexField As String

        Private arquivoField As String

        ''' <summary>
        ''' Value-type fields start at 0 and are written only when their matching Specified field is
        ''' True, so after a round trip a 0 with the flag False cannot be told from an absent
        ''' element.
        ''' </summary>
        Private cepDestinatarioField As Integer

        ''' <summary>
        ''' XmlSerializer reads this through cepDestinatarioSpecified. False, the default,
        ''' suppresses the element on write, and deserialization sets it to True when the element is
        ''' present in the input.
        ''' </summary>
        Private cepDestinatarioFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds only -128 to 127. Converting an Integer 200 with CSByte throws
        ''' OverflowException, and the same range applies to nroPaginasField and qtdTentativasField.
        ''' </summary>
        Private codGddOrigEndField As SByte

        Private codGddOrigEndFieldSpecified As Boolean

        ''' <summary>
        ''' Short allows -32768 to 32767, which is wider than the SByte codes around it.
        ''' </summary>
        Private codGddRetornoSedexField As Short

        Private codGddRetornoSedexFieldSpecified As Boolean

        ''' <summary>
        ''' Long holds 64-bit values and is written as plain decimal text when its flag is set.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' The nested object is serialized as a child element with its own content. It has no
        ''' Specified flag, so it appears only when it is not Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date fields default to Date.MinValue and are written as xs:dateTime text only while
        ''' their Specified field is True.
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

        ''' <summary>
        ''' Paired with nrSequencialImpressaoFinalField. This class enforces no ordering or relation
        ''' between the two numbers.
        ''' </summary>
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
        ''' Order values 0 through 24 fix the element sequence in the XML, so inserting or
        ''' renumbering a property changes the layout that both sides must match. XmlSerializer also
        ''' requires every serialized member of a type to carry Order once any one of them does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property areaSedex() As String
            Get
                ' Returns the stored field as is, with no conversion or default substitution.
                Return Me.areaSedexField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property sees the new value.
                Me.areaSedexField = value
                ' Raised on every assignment, including one that repeats the current value,
                ' because the setter does no equality check.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cepDestinatario() As Integer
            Get
                Return Me.cepDestinatarioField
            End Get
            Set
                ' Setting only this value does not set cepDestinatarioSpecified. For example,
                ' cepDestinatario = 12345 with the flag still False writes no cepDestinatario
                ' element.
                Me.cepDestinatarioField = value
                Me.RaisePropertyChanged("cepDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' cepDestinatario purely by the name pattern of member name plus Specified, so renaming
        ''' either one breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepDestinatarioSpecified() As Boolean
            Get
                Return Me.cepDestinatarioFieldSpecified
            End Get
            Set
                ' The flag is a plain stored value, and changing it never alters
                ' cepDestinatarioField.
                Me.cepDestinatarioFieldSpecified = value
                ' Flag changes raise PropertyChanged under the flag's own name, so listeners can
                ' tell a value change from a presence change.
                Me.RaisePropertyChanged("cepDestinatarioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddOrigEnd() As SByte
            Get
                Return Me.codGddOrigEndField
            End Get
            Set
                ' Values outside the SByte range cannot reach this setter, because the conversion
                ' to SByte fails at the call site first.
                Me.codGddOrigEndField = value
                Me.RaisePropertyChanged("codGddOrigEnd")
            End Set
        End Property

        ''' <summary>
        ''' Same XmlSerializer name-pattern pairing as cepDestinatarioSpecified, here controlling
        ''' the codGddOrigEnd element.
        ''' </summary>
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddRetornoSedex() As Short
            Get
                Return Me.codGddRetornoSedexField
            End Get
            Set
                ' The stored Short is written as decimal text only when
                ' codGddRetornoSedexSpecified is True.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' A Long of 0 is a legal value. Only codProcessoPenalidadeSpecified decides
                ' whether it is sent.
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
        ''' Order 6 places this nested element between codProcessoPenalidade and dthArquivo in the
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Only the reference is stored. Changes made inside the nested object raise no
                ' event here, because only replacing the whole object calls RaisePropertyChanged.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthArquivo() As Date
            Get
                Return Me.dthArquivoField
            End Get
            Set
                ' A value assigned here stays out of the XML until dthArquivoSpecified is also set
                ' to True.
                Me.dthArquivoField = value
                Me.RaisePropertyChanged("dthArquivo")
            End Set
        End Property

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
                ' Like every Date field here, the value is stored unchanged, and the serializer
                ' writes its date and time together.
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
                ' After deserialization this holds Date.MinValue whenever dthRetornoSpecified
                ' comes back False.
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
                ' Read dthSedex together with dthSedexSpecified, because the default Date.MinValue
                ' is not itself a marker of absence.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property enderecoDestinatario() As String
            Get
                Return Me.enderecoDestinatarioField
            End Get
            Set
                ' This string has no Specified flag. Nothing omits the element, and any other
                ' value, including an empty string, is written.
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
                ' Stored as given, with no trimming or case change before serialization.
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
                ' Written at Order 13, right after municipioDestinatario.
                Me.nomeDestinatarioField = value
                Me.RaisePropertyChanged("nomeDestinatario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nrSequencialImpressao() As Integer
            Get
                Return Me.nrSequencialImpressaoField
            End Get
            Set
                ' Setting this value without nrSequencialImpressaoSpecified leaves the element out
                ' of the XML.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nrSequencialImpressaoFinal() As Integer
            Get
                Return Me.nrSequencialImpressaoFinalField
            End Get
            Set
                ' Serialized at Order 15, directly after nrSequencialImpressao, when
                ' nrSequencialImpressaoFinalSpecified is True.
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
                ' An Integer of 0 here is sent only while nroIntInfPostalSpecified is True.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set
                ' Restricted to the SByte range, so a count of 128 or more cannot be stored.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroSedex() As Long
            Get
                Return Me.nroSedexField
            End Get
            Set
                ' Stored as a 64-bit number, separate from the sedexFormatado string. This class
                ' keeps no link between the two.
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
                ' Written at Order 19 only while nsaSpecified is True.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property placaVeicOrigEnd() As String
            Get
                Return Me.placaVeicOrigEndField
            End Get
            Set
                ' This string has no Specified flag. It is omitted when Nothing and written
                ' otherwise.
                Me.placaVeicOrigEndField = value
                Me.RaisePropertyChanged("placaVeicOrigEnd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property qtdTentativas() As SByte
            Get
                Return Me.qtdTentativasField
            End Get
            Set
                ' Also limited to -128 through 127 by its SByte type.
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
                ' Deserialization sets this to True when a qtdTentativas element is read, which
                ' lets a received 0 be told apart from a missing element.
                Me.qtdTentativasFieldSpecified = value
                Me.RaisePropertyChanged("qtdTentativasSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property sedexFormatado() As String
            Get
                Return Me.sedexFormatadoField
            End Get
            Set
                ' Stored independently of nroSedex, and nothing here derives one from the other.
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
                ' Serialized at Order 23. Nothing omits the element.
                Me.serieARField = value
                Me.RaisePropertyChanged("serieAR")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property ufDestinatario() As String
            Get
                Return Me.ufDestinatarioField
            End Get
            Set
                ' Last element in the sequence, at Order 24, and stored as given.
                Me.ufDestinatarioField = value
                Me.RaisePropertyChanged("ufDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' Handlers receive this instance as the sender and the changed property's name in the
        ''' event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can raise the event for their own properties. Setters call
        ''' it with literal names that must match the property names for bound listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise handlers run
            ' synchronously before the setter returns, and an exception from a handler leaves the
            ' setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
