' Define two XML data objects, tipoDocumentoED and informacaoPostalED, that XmlSerializer writes
' to and reads from elements of the namespace named in each XmlType attribute. Every public
' property wraps exactly one private field, and its XmlElement Order fixes where its element falls
' in the written sequence. Each value-type property has a companion Specified flag, kept out of
' the XML by XmlIgnore, that decides whether the element is written and records whether it was
' present when read. Every setter raises PropertyChanged with the property's name, including the
' setters the serializer calls while reading, so listeners see each assignment as it happens.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Serializable permits runtime serialization of the fields, DebuggerStepThrough makes the
    ''' debugger step over these accessors, and DesignerCategory("code") opens the file in the code
    ''' view rather than a designer. XmlType places the type in the given namespace, while each
    ''' child element, marked Unqualified, is written in no namespace. Elements run from Order 0 to
    ''' 17 with no gaps. Once any member uses Order, XmlSerializer requires an Order on every
    ''' serialized member, so adding a property without one makes building the serializer throw
    ''' InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for codEvento. It starts at 0, which by itself cannot be told apart from a
        ''' received zero; that is why the flag below exists.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' Starts as False, so a new instance writes no codEvento element until this flag is set to
        ''' True, even after codEvento has been assigned.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short holds -32768 to 32767. Under Option Strict Off, assigning an Integer such as
        ''' 40000 to codGddTipoNotif compiles but throws OverflowException at run time.
        ''' </summary>
        Private codGddTipoNotifField As Short
        
        Private codGddTipoNotifFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members have no Specified flag. When the value is Nothing, XmlSerializer
        ''' omits the element; any other object is written as a nested element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Declared separately from informacaoPostalED's dadosSessaoField, so each object keeps its
        ''' own dadosSessao value.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings are not flagged either, but Nothing and "" differ on the wire: Nothing omits the
        ''' element, while an empty string is written as an empty element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' A Date defaults to midnight of 1 January of year 1. Whether the element is sent is
        ''' decided by dtInicioGeracaoFieldSpecified, not by this value.
        ''' </summary>
        Private dtInicioGeracaoField As Date
        
        Private dtInicioGeracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer range applies: folha accepts -2147483648 to 2147483647, and larger text in the
        ''' XML makes reading fail.
        ''' </summary>
        Private folhaField As Integer
        
        Private folhaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each ind... string is stored exactly as assigned. This class does no length, casing or
        ''' allowed-value check, so any text, including Nothing, passes through.
        ''' </summary>
        Private indArField As String
        
        Private indArmazenarField As String
        
        Private indAtivoField As String
        
        Private indEbctField As String
        
        Private indEditalField As String
        
        Private indImpressoField As String
        
        Private indOficioField As String
        
        ''' <summary>
        ''' nroIntDocArmazenado and nroIntTipoDocumento are independent Integers, each with its own
        ''' flag; setting one never touches the other.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        Private nroIntTipoDocumentoField As Integer
        
        Private nroIntTipoDocumentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' ordemVisualizacao is just a number carried in the XML. Nothing in this class sorts or
        ''' compares objects by it.
        ''' </summary>
        Private ordemVisualizacaoField As Integer
        
        Private ordemVisualizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The last field, written at Order 17.
        ''' </summary>
        Private siglaField As String
        
        ''' <summary>
        ''' Order 0 makes codEvento the first child element written. Changing an Order value moves
        ''' the element within the sequence on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter does not compare before storing.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer links it to codEvento through
        ''' the name pattern "codEvento" plus "Specified": it skips codEvento when the flag is False
        ''' and sets the flag to True when it reads a codEvento element. Example: codEvento = 7 with
        ''' the flag False writes nothing; after the flag is also set to True,
        ''' &lt;codEvento&gt;7&lt;/codEvento&gt; is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                ' The flag raises its own notification, named codEventoSpecified, separate from
                ' the one raised for the value.
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This element maps to xs:short. Reading text outside -32768..32767 makes the deserializer
        ''' throw instead of truncating the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoNotif() As Short
            Get
                Return Me.codGddTipoNotifField
            End Get
            Set
                Me.codGddTipoNotifField = value
                Me.RaisePropertyChanged("codGddTipoNotif")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoNotifSpecified() As Boolean
            Get
                Return Me.codGddTipoNotifFieldSpecified
            End Get
            Set
                ' Callers must set this alongside codGddTipoNotif. Assigning the value alone
                ' leaves the element out of the written XML.
                Me.codGddTipoNotifFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoNotifSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With no Specified partner, leaving controlePropriedades as Nothing is the only way to
        ''' keep this element out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Order 3 puts dadosSessao between controlePropriedades and descricao in the output,
        ''' regardless of where its field is declared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' descricao is passed through unchanged; nothing here trims it or checks its length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' When dtInicioGeracaoSpecified is True, XmlSerializer writes this value using its default
        ''' Date mapping, xs:dateTime.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicioGeracao() As Date
            Get
                Return Me.dtInicioGeracaoField
            End Get
            Set
                Me.dtInicioGeracaoField = value
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set
                ' A document without a dtInicioGeracao element leaves this False and
                ' dtInicioGeracao at its default Date, so read this flag before trusting the date.
                Me.dtInicioGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioGeracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' folha follows the same value-plus-flag pattern as codEvento, at Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property folha() As Integer
            Get
                Return Me.folhaField
            End Get
            Set
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property folhaSpecified() As Boolean
            Get
                Return Me.folhaFieldSpecified
            End Get
            Set
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' indAr and indArmazenar are separate elements at Orders 7 and 8, even though their names
        ''' share a prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAr() As String
            Get
                Return Me.indArField
            End Get
            Set
                Me.indArField = value
                Me.RaisePropertyChanged("indAr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indArmazenar() As String
            Get
                Return Me.indArmazenarField
            End Get
            Set
                Me.indArmazenarField = value
                Me.RaisePropertyChanged("indArmazenar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indEbct() As String
            Get
                Return Me.indEbctField
            End Get
            Set
                Me.indEbctField = value
                Me.RaisePropertyChanged("indEbct")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indEdital() As String
            Get
                Return Me.indEditalField
            End Get
            Set
                Me.indEditalField = value
                Me.RaisePropertyChanged("indEdital")
            End Set
        End Property
        
        ''' <summary>
        ''' indImpresso is stored as a String, not a Boolean, so the serializer accepts whatever
        ''' text arrives without conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indOficio() As String
            Get
                Return Me.indOficioField
            End Get
            Set
                Me.indOficioField = value
                Me.RaisePropertyChanged("indOficio")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. This element and the next two Integer elements each have a flag that must be
        ''' True for the element to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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
        ''' nroIntTipoDocumento is written at Order 15 only when nroIntTipoDocumentoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDocumento() As Integer
            Get
                Return Me.nroIntTipoDocumentoField
            End Get
            Set
                Me.nroIntTipoDocumentoField = value
                Me.RaisePropertyChanged("nroIntTipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocumentoSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocumentoFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocumentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16; like the other value-type elements, it is omitted unless
        ''' ordemVisualizacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property ordemVisualizacao() As Integer
            Get
                Return Me.ordemVisualizacaoField
            End Get
            Set
                Me.ordemVisualizacaoField = value
                Me.RaisePropertyChanged("ordemVisualizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemVisualizacaoSpecified() As Boolean
            Get
                Return Me.ordemVisualizacaoFieldSpecified
            End Get
            Set
                Me.ordemVisualizacaoFieldSpecified = value
                Me.RaisePropertyChanged("ordemVisualizacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sigla is the final element, at Order 17. A new element added after it would need Order
        ''' 18 or above to keep the sequence contiguous.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged.PropertyChanged. When there are no subscribers,
        ''' RaiseEvent does nothing, so an unbound instance works as a plain data holder.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can notify for its own members. The name is passed as a
        ''' literal string, so renaming a property without updating its string leaves listeners that
        ''' filter by name unaware of changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread doing the assignment. An exception thrown
            ' by a handler escapes the setter, and escapes deserialization too if the serializer
            ' made the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same attribute set and notification pattern as tipoDocumentoED, under the same
    ''' XML namespace. Elements run from Order 0 to 24 with no gaps. Every Integer, Long, Short,
    ''' SByte and Date element has a Specified partner; the String elements and dadosSessao rely on
    ''' Nothing to be omitted.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class informacaoPostalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' areaSedex, arquivo, enderecoDestinatario, municipioDestinatario, nomeDestinatario,
        ''' placaVeicOrigEnd, sedexFormatado, serieAR and ufDestinatario are all unflagged Strings:
        ''' Nothing omits them and "" writes an empty element.
        ''' </summary>
        Private areaSedexField As String
        
        Private arquivoField As String
        
        ''' <summary>
        ''' Stored as an Integer, so leading zeros in the text do not survive: reading 01234567
        ''' yields 1234567, which is written back as 1234567.
        ''' </summary>
        Private cepDestinatarioField As Integer
        
        Private cepDestinatarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' An SByte covers -128 to 127 and maps to xs:byte.
        ''' </summary>
        Private codGddOrigEndField As SByte
        
        Private codGddOrigEndFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short, like codGddTipoNotif in the other class, bounded to -32768..32767.
        ''' </summary>
        Private codGddRetornoSedexField As Short
        
        Private codGddRetornoSedexFieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit Long. A value such as 3000000000 fits here, but copying it into an Integer
        ''' under Option Strict Off compiles and then throws OverflowException.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The four Date fields dthArquivo, dthPostagem, dthRetorno and dthSedex each have their
        ''' own flag, so any subset can be sent, for example only dthPostagem.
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
        ''' nrSequencialImpressao and nrSequencialImpressaoFinal are stored independently; the
        ''' setters do not check how the two relate.
        ''' </summary>
        Private nrSequencialImpressaoField As Integer
        
        Private nrSequencialImpressaoFieldSpecified As Boolean
        
        Private nrSequencialImpressaoFinalField As Integer
        
        Private nrSequencialImpressaoFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntInfPostal is an ordinary flagged Integer, written at Order 16.
        ''' </summary>
        Private nroIntInfPostalField As Integer
        
        Private nroIntInfPostalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Under Option Strict Off, assigning 200 to nroPaginas compiles but throws
        ''' OverflowException. A value outside -128..127 in incoming XML makes deserialization fail.
        ''' </summary>
        Private nroPaginasField As SByte
        
        Private nroPaginasFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroSedex and sedexFormatado are separate fields; setting one does not update the other.
        ''' </summary>
        Private nroSedexField As Long
        
        Private nroSedexFieldSpecified As Boolean
        
        Private nsaField As Integer
        
        Private nsaFieldSpecified As Boolean
        
        Private placaVeicOrigEndField As String
        
        ''' <summary>
        ''' Also an SByte. Adding 1 to a stored 127 gives an Integer 128, which throws when assigned
        ''' back to qtdTentativas.
        ''' </summary>
        Private qtdTentativasField As SByte
        
        Private qtdTentativasFieldSpecified As Boolean
        
        Private sedexFormatadoField As String
        
        Private serieARField As String
        
        Private ufDestinatarioField As String
        
        ''' <summary>
        ''' areaSedex is written first, at Order 0, when it is not Nothing.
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
        ''' Order 2. cepDestinatario is written only when cepDestinatarioSpecified is True, so a
        ''' zero here is never sent by accident.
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepDestinatarioSpecified() As Boolean
            Get
                Return Me.cepDestinatarioFieldSpecified
            End Get
            Set
                Me.cepDestinatarioFieldSpecified = value
                Me.RaisePropertyChanged("cepDestinatarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any SByte. Range limits apply only when a wider number is converted
        ''' on assignment.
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
        
        ''' <summary>
        ''' Reading a codGddOrigEnd element sets this to True through the setter, which raises
        ''' codGddOrigEndSpecified.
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
        ''' Because this is a Long, the element accepts the full xs:long range when read.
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
        ''' dadosSessao sits at Order 6 here, not Order 3 as in tipoDocumentoED; each type has its
        ''' own sequence.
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
        ''' Order 7. Each of the four Date properties that follow is written as xs:dateTime when its
        ''' flag is True.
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
        ''' dthPostagem's flag is independent of dthArquivo's; setting one never sets the other.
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
        
        ''' <summary>
        ''' dthRetorno at Order 9; with its flag False, the stored Date is ignored on write.
        ''' </summary>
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
        
        ''' <summary>
        ''' dthSedex at Order 10 closes the run of Date elements.
        ''' </summary>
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
        ''' enderecoDestinatario, municipioDestinatario and nomeDestinatario occupy Orders 11 to 13,
        ''' in that sequence.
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
        ''' Order 14. This element and nrSequencialImpressaoFinal at Order 15 are each written only
        ''' under their own flag.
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
        ''' nroIntInfPostal at Order 16, flagged like the other Integers.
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
        ''' nroPaginas at Order 17, bounded by SByte's range on both assignment and reading.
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
        ''' nroSedex at Order 18 is numeric. Its text counterpart sedexFormatado is a separate
        ''' element at Order 22.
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
        ''' nsa at Order 19; nothing here validates it beyond the Integer range.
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
        ''' placaVeicOrigEnd at Order 20 is passed through as text with no format check.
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
        ''' qtdTentativas at Order 21; its flag must be True for a 0 to be written.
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
        
        ''' <summary>
        ''' serieAR at Order 23, an unflagged String.
        ''' </summary>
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
        ''' ufDestinatario is the last element, at Order 24. A new element added after it would need
        ''' Order 25 or above.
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
        ''' This class has its own PropertyChanged event; subscribing to a tipoDocumentoED does not
        ''' deliver notifications from this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as tipoDocumentoED's RaisePropertyChanged: a literal name, Me as sender,
        ''' and handlers run synchronously inside the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
