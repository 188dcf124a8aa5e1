' Defines data classes that XmlSerializer maps to and from XML elements in one shared namespace,
' with each property tied to a child element at a fixed position by its Order value. Two request
' and response pairs each wrap one object: the request class carries it in arg0 and the response
' class carries it in return. Every property setter stores the value and then raises
' PropertyChanged, so any attached listener sees each assignment. Most value-typed members of
' informacaoPostalED have a companion Specified flag that decides whether their element is written
' at all.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace GpnDocumentoArmazenadoWS
    
    ''' <summary>
    ''' Holds a flat record of 25 serializable members in Order 0 through 24, and XmlSerializer
    ''' reads and writes their elements in exactly that sequence. Unqualified form means the child
    ''' elements carry no namespace of their own, even though the type sits in the namespace given
    ''' by XmlType. When one member uses Order, XmlSerializer requires Order on every serialized
    ''' member, so a new property needs its own Order value or serialization setup fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class informacaoPostalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String members have no Specified partner because a Nothing string is simply left out of
        ''' the XML, and a missing element deserializes back to Nothing.
        ''' </summary>
        Private areaSedexField As String
        
        Private arquivoField As String
        
        ''' <summary>
        ''' Integer defaults to 0, so without the flag below, a record that never set this value
        ''' could not be told apart from one holding 0.
        ''' </summary>
        Private cepDestinatarioField As Integer
        
        ''' <summary>
        ''' Pairs with cepDestinatarioField. XmlSerializer writes the element only while this is
        ''' True, and it sets the flag to True itself when the element is present on read.
        ''' </summary>
        Private cepDestinatarioFieldSpecified As Boolean
        
        Private codGddOrigEndField As SByte
        
        Private codGddOrigEndFieldSpecified As Boolean
        
        Private codGddRetornoSedexField As Short
        
        Private codGddRetornoSedexFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed member with no Specified flag: Nothing leaves the element out, and any
        ''' instance is written as a nested element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date left unset holds the type's default value, 1/1/0001 00:00:00, so the matching
        ''' Specified flag is the only reliable sign that a value was supplied.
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
        
        ''' <summary>
        ''' SByte holds only -128 to 127. An XML value such as 200 makes deserialization fail, and
        ''' assigning CSByte(200) from code throws OverflowException under the default overflow
        ''' checks.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property areaSedex() As String
            Get
                Return Me.areaSedexField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads the
                ' property back sees the new value. The event fires on every assignment, even when
                ' the value is unchanged.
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
        ''' Setting this property does not touch cepDestinatarioSpecified. For example, assigning
        ''' 12345 while the flag stays False writes no cepDestinatario element, so callers must set
        ''' both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cepDestinatario() As Integer
            Get
                Return Me.cepDestinatarioField
            End Get
            Set
                Me.cepDestinatarioField = value
                Me.RaisePropertyChanged("cepDestinatario")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to
        ''' cepDestinatario only by the name pattern member name plus Specified, so renaming either
        ''' property breaks that link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepDestinatarioSpecified() As Boolean
            Get
                Return Me.cepDestinatarioFieldSpecified
            End Get
            Set
                ' Raising its own change notice lets a bound view react when the serializer or a
                ' caller turns the element on or off.
                Me.cepDestinatarioFieldSpecified = value
                Me.RaisePropertyChanged("cepDestinatarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integral code held as SByte, so the -128 to 127 limit noted on its field applies both to
        ''' reading XML and to assignment.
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
        ''' Short allows -32768 to 32767. It is serialized as xs:short, and a value outside that
        ''' range in the XML fails on read.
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
        ''' Long member. Like every other value-typed member with a flag, it is written only when
        ''' codProcessoPenalidadeSpecified is True.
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
        ''' No Specified partner exists here. The element's presence follows from whether
        ''' dadosSessao is Nothing, so clearing it removes the element from the output.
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
        ''' Serialized as xs:dateTime. If dthArquivoSpecified is False, no element is written,
        ''' whatever date the field holds.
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
        
        ''' <summary>
        ''' Same pattern as dthArquivo: a value and its own independent flag. Setting one date flag
        ''' has no effect on the others.
        ''' </summary>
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
        ''' The string members from here through nomeDestinatario are written whenever they are not
        ''' Nothing. An empty string still produces an empty element.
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
        ''' Setting this value and setting nrSequencialImpressaoFinal are independent steps, and
        ''' nothing in this class relates the two numbers or checks them against each other.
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
        ''' Written only when nrSequencialImpressaoFinalSpecified is True, separately from whether
        ''' the starting value is written.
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
        
        ''' <summary>
        ''' Integer member following the same value-and-flag rule as cepDestinatario.
        ''' </summary>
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
        ''' Another SByte member. A count of 128 or more cannot be stored, and the XML must hold a
        ''' value from -128 to 127 to deserialize.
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
        ''' Long member that gives 64-bit range. Its element appears only when nroSedexSpecified is
        ''' True.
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
        
        ''' <summary>
        ''' Integer member whose element is controlled by nsaSpecified.
        ''' </summary>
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
        ''' String member, so it has no flag. Nothing omits the element.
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
        ''' SByte member with the same -128 to 127 limit as nroPaginas. Its element is controlled by
        ''' qtdTentativasSpecified.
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
        ''' String member, so the element is left out when the value is Nothing.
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
        ''' Last member, at Order 24. A new member added after it would take Order 25 to keep the
        ''' written sequence stable.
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
        ''' The event is raised through RaiseEvent, which does nothing when no handler is attached,
        ''' so objects used only for serialization pay little for it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise the same notice. The string must match the
        ''' property name exactly, because listeners compare names and nothing here checks them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper holding a single pdfED under the element name return. The property name is
    ''' bracketed because Return is a Visual Basic keyword, and the brackets do not appear in the
    ''' element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class geraPreviewDocumentoArmazenadoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the reply XML has no return element, so readers should check it
        ''' before use.
        ''' </summary>
        Private returnField As pdfED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notice uses the plain name "return", which is how the property is named to
                ' reflection and binding, without the escape brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper that carries one andamentoProcessoED under the element arg0 and is answered
    ''' by geraPreviewDocumentoArmazenadoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class geraPreviewDocumentoArmazenado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When this is Nothing, the arg0 element is omitted, because IsNullable is not set on its
        ''' element attribute.
        ''' </summary>
        Private arg0Field As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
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
    ''' Reply wrapper with the same shape as geraPreviewDocumentoArmazenadoResponse. It pairs with
    ''' the request class obtemPreviewEditalGerado.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class obtemPreviewEditalGeradoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned or filled by deserialization.
        ''' </summary>
        Private returnField As pdfED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper that carries one editalED under the element arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class obtemPreviewEditalGerado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Omitted from the XML when Nothing, as with the other arg0 member.
        ''' </summary>
        Private arg0Field As editalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As editalED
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
    ''' Pairs a Boolean with a String and is used as the item type of propriedadesLista.ordenacao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
        ''' <summary>
        ''' Boolean with no Specified flag, so this element is always written. An object that was
        ''' never set writes false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing string leaves this element out, while crescente is still written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines a repeated list of ordem entries with two Integer values, all written in Order 0 to
    ''' 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array storage. The setter stores the reference it is given, so changing an entry
        ''' afterwards raises no notice for ordenacao.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' With no array wrapper attribute, each entry becomes a sibling element named ordenacao
        ''' with no enclosing list element. IsNullable=True writes a Nothing entry as an xsi:nil
        ''' element, so a two-item array whose second item is Nothing gives two elements, the second
        ''' one nil. A Nothing array writes no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always written and sends 0 when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        ''' <summary>
        ''' Like primeiro, always present in the output. Its default of 0 is sent unless a caller
        ''' assigns a value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Each property setter in this class raises this event after storing its value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Sends the property name as given. Callers here pass literal names that match their
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
