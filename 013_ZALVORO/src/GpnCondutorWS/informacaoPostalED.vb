' Holds one record of recipient, mailing and print data as plain properties that XmlSerializer
' maps to and from child elements of an XML message, with dadosSessao carrying a nested sessionED.
' Every setter stores its value and then calls RaisePropertyChanged, which raises PropertyChanged
' so listeners see each assignment. Each value-type member is paired with a Boolean ...Specified
' property that XmlSerializer consults: the element is written only when the flag is True, and the
' flag is set True when the element is read. Callers must therefore set both halves of a pair.
' Elements are written and expected in the Order numbers 0 through 24.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCondutorWS
    
    ''' <summary>
    ''' XmlType places the type in the namespace given here, while every element below uses Form
    ''' Unqualified, so child elements are written without a namespace; changing either makes the
    ''' XML stop matching what the other side expects. DebuggerStepThrough makes the debugger step
    ''' over these accessors unless a breakpoint is set inside them. DesignerCategory "code" opens
    ''' the file in the code editor instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class informacaoPostalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields like this one have no Specified partner: XmlSerializer leaves the element
        ''' out when the value is Nothing, so Nothing and an absent element look the same to whoever
        ''' reads the message.
        ''' </summary>
        Private areaSedexField As String
        
        Private arquivoField As String
        
        ''' <summary>
        ''' An Integer defaults to 0, and the value is sent only when cepDestinatarioFieldSpecified
        ''' is True, so a 0 here does not by itself mean the element was received.
        ''' </summary>
        Private cepDestinatarioField As Integer
        
        ''' <summary>
        ''' Every Specified flag starts False, so a freshly constructed object serializes none of
        ''' the value-type elements until each flag is set.
        ''' </summary>
        Private cepDestinatarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127, which bounds both what can be assigned and what can be
        ''' read back from XML.
        ''' </summary>
        Private codGddOrigEndField As SByte
        
        Private codGddOrigEndFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767; larger numbers in incoming XML make deserialization fail
        ''' rather than be truncated.
        ''' </summary>
        Private codGddRetornoSedexField As Short
        
        Private codGddRetornoSedexFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long is 64-bit, so this member accepts the full Long range with no narrowing on either
        ''' side of serialization.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a nested sessionED that is serialized as its own child element with its own
        ''' members; Nothing omits the element entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date is a value type, so an unset field still holds the default Date value; only
        ''' dthArquivoFieldSpecified decides whether it is sent.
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
        ''' The start and final print sequence numbers are independent Integers, each with its own
        ''' flag; nothing in this class relates one to the other.
        ''' </summary>
        Private nrSequencialImpressaoField As Integer
        
        Private nrSequencialImpressaoFieldSpecified As Boolean
        
        Private nrSequencialImpressaoFinalField As Integer
        
        Private nrSequencialImpressaoFinalFieldSpecified As Boolean
        
        Private nroIntInfPostalField As Integer
        
        Private nroIntInfPostalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Also an SByte, so the page count read or assigned must stay within -128 to 127.
        ''' </summary>
        Private nroPaginasField As SByte
        
        Private nroPaginasFieldSpecified As Boolean
        
        Private nroSedexField As Long
        
        Private nroSedexFieldSpecified As Boolean
        
        Private nsaField As Integer
        
        Private nsaFieldSpecified As Boolean
        
        Private placaVeicOrigEndField As String
        
        ''' <summary>
        ''' A third SByte member, with the same -128 to 127 range as codGddOrigEndField and
        ''' nroPaginasField.
        ''' </summary>
        Private qtdTentativasField As SByte
        
        Private qtdTentativasFieldSpecified As Boolean
        
        Private sedexFormatadoField As String
        
        Private serieARField As String
        
        ''' <summary>
        ''' Last backing field; it maps to the element with Order 24, the final child in the
        ''' serialized sequence.
        ''' </summary>
        Private ufDestinatarioField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property areaSedex() As String
            Get
                Return Me.areaSedexField
            End Get
            Set
                ' There is no equality check, so assigning the same value again still raises
                ' PropertyChanged.
                Me.areaSedexField = value
                ' The string passed must match the property name exactly; a listener keyed on
                ' property names misses updates if this text is misspelled or left behind after a
                ' rename.
                Me.RaisePropertyChanged("areaSedex")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cepDestinatario() As Integer
            Get
                Return Me.cepDestinatarioField
            End Get
            Set
                ' Setting cepDestinatario does not touch cepDestinatarioSpecified; a caller that
                ' wants the value sent must also set the flag to True, or the element is silently
                ' left out.
                Me.cepDestinatarioField = value
                Me.RaisePropertyChanged("cepDestinatario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepDestinatarioSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself while XmlSerializer still reads
                ' it when writing. For example, cepDestinatario = 12345 with this flag False
                ' produces no cepDestinatario element; with it True the element carries 12345.
                Return Me.cepDestinatarioFieldSpecified
            End Get
            Set
                Me.cepDestinatarioFieldSpecified = value
                ' Flag changes raise their own notification named with the Specified suffix, so a
                ' listener sees two events when a caller sets both the value and its flag.
                Me.RaisePropertyChanged("cepDestinatarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddOrigEnd() As SByte
            Get
                Return Me.codGddOrigEndField
            End Get
            Set
                ' Under Option Strict Off an Integer assigned here narrows implicitly, and a value
                ' outside -128 to 127 throws OverflowException at run time instead of being
                ' rejected at compile time.
                Me.codGddOrigEndField = value
                Me.RaisePropertyChanged("codGddOrigEnd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddRetornoSedex() As Short
            Get
                Return Me.codGddRetornoSedexField
            End Get
            Set
                ' Implicit narrowing from Integer applies here too; 40000 would throw
                ' OverflowException because it exceeds the Short maximum of 32767.
                Me.codGddRetornoSedexField = value
                Me.RaisePropertyChanged("codGddRetornoSedex")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' The Long is stored as given; like the other value-type members it reaches the
                ' XML only when codProcessoPenalidadeSpecified is True.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Only replacing the whole sessionED raises PropertyChanged here; this class does
                ' not subscribe to the nested object, so edits to its members go unreported
                ' through this event.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthArquivo() As Date
            Get
                Return Me.dthArquivoField
            End Get
            Set
                ' The Date is stored with whatever Kind it carries, and XmlSerializer writes it as
                ' date-and-time text whose form can vary with that Kind, so producers should agree
                ' on which Kind they assign.
                Me.dthArquivoField = value
                Me.RaisePropertyChanged("dthArquivo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthPostagem() As Date
            Get
                Return Me.dthPostagemField
            End Get
            Set
                ' Same pattern as dthArquivo: the value is sent only when dthPostagemSpecified is
                ' also set to True.
                Me.dthPostagemField = value
                Me.RaisePropertyChanged("dthPostagem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthRetorno() As Date
            Get
                Return Me.dthRetornoField
            End Get
            Set
                ' Independent of dthPostagem; nothing here checks how the two dates relate.
                Me.dthRetornoField = value
                Me.RaisePropertyChanged("dthRetorno")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthSedex() As Date
            Get
                Return Me.dthSedexField
            End Get
            Set
                ' Stored and sent the same way as the other Date members, gated by
                ' dthSedexSpecified.
                Me.dthSedexField = value
                Me.RaisePropertyChanged("dthSedex")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property enderecoDestinatario() As String
            Get
                Return Me.enderecoDestinatarioField
            End Get
            Set
                ' Nothing is trimmed or validated on assignment; the string reaches the XML
                ' exactly as given, or is omitted when Nothing.
                Me.enderecoDestinatarioField = value
                Me.RaisePropertyChanged("enderecoDestinatario")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nomeDestinatario() As String
            Get
                Return Me.nomeDestinatarioField
            End Get
            Set
                ' Like the other string members, an empty string still produces an element, while
                ' Nothing omits it.
                Me.nomeDestinatarioField = value
                Me.RaisePropertyChanged("nomeDestinatario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nrSequencialImpressao() As Integer
            Get
                Return Me.nrSequencialImpressaoField
            End Get
            Set
                ' The start number alone is sent only when nrSequencialImpressaoSpecified is True,
                ' independently of the final number's flag.
                Me.nrSequencialImpressaoField = value
                Me.RaisePropertyChanged("nrSequencialImpressao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nrSequencialImpressaoFinal() As Integer
            Get
                Return Me.nrSequencialImpressaoFinalField
            End Get
            Set
                ' Can be sent without nrSequencialImpressao, since each has its own Specified
                ' flag.
                Me.nrSequencialImpressaoFinalField = value
                Me.RaisePropertyChanged("nrSequencialImpressaoFinal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set
                ' An Integer with its own flag; assigning 0 with the flag True sends an explicit 0
                ' element.
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set
                ' Reading <nroPaginas>200</nroPaginas> fails during deserialization because 200
                ' exceeds the SByte maximum of 127.
                Me.nroPaginasField = value
                Me.RaisePropertyChanged("nroPaginas")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroSedex() As Long
            Get
                Return Me.nroSedexField
            End Get
            Set
                ' nroSedex and sedexFormatado are stored separately and setting one never updates
                ' the other, so callers must keep them consistent themselves.
                Me.nroSedexField = value
                Me.RaisePropertyChanged("nroSedex")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nsa() As Integer
            Get
                Return Me.nsaField
            End Get
            Set
                ' An Integer gated by nsaSpecified, following the same send-only-when-flagged rule
                ' as the other numeric members.
                Me.nsaField = value
                Me.RaisePropertyChanged("nsa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property placaVeicOrigEnd() As String
            Get
                Return Me.placaVeicOrigEndField
            End Get
            Set
                ' A string with no flag; leaving it Nothing drops the element from the message.
                Me.placaVeicOrigEndField = value
                Me.RaisePropertyChanged("placaVeicOrigEnd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property qtdTentativas() As SByte
            Get
                Return Me.qtdTentativasField
            End Get
            Set
                ' An SByte, so an attempt count assigned from a larger integer type overflows past
                ' 127.
                Me.qtdTentativasField = value
                Me.RaisePropertyChanged("qtdTentativas")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property sedexFormatado() As String
            Get
                Return Me.sedexFormatadoField
            End Get
            Set
                ' Holds text only; nothing here derives it from nroSedex or checks it against that
                ' number.
                Me.sedexFormatadoField = value
                Me.RaisePropertyChanged("sedexFormatado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property ufDestinatario() As String
            Get
                Return Me.ufDestinatarioField
            End Get
            Set
                ' Raises the final property notification in the class; like every setter here, it
                ' fires after the field has already been updated.
                Me.ufDestinatarioField = value
                Me.RaisePropertyChanged("ufDestinatario")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so binding code can subscribe; handlers run
        ''' synchronously inside the setter call, on the thread that made the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own members; each call
        ''' passes Me as the sender and builds a new PropertyChangedEventArgs around the given name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same with
            ' or without listeners; an exception thrown by a handler propagates out of the setter
            ' after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
