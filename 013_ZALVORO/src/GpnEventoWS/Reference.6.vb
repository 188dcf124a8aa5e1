' Defines two XML-serializable data classes, efeitoSuspensivoED and informacaoPostalED, whose
' public properties map one-to-one onto child elements of a namespaced XML type read and written
' by System.Xml.Serialization.XmlSerializer. Each property wraps a private backing field, and each
' setter stores the value and then raises INotifyPropertyChanged.PropertyChanged with the
' property's own name through the class's RaisePropertyChanged helper. Value-type members come in
' pairs with a Boolean ...Specified property: the serializer writes the element only when that
' flag is True and sets the flag to True when it reads the element, so callers must set both
' halves together. Reference-typed members have no flag and are simply left out when Nothing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEventoWS
  
  ''' <summary>
  ''' XmlTypeAttribute puts the complex type in the given namespace, while the Unqualified form on
  ''' each element below keeps the child elements themselves out of it. DebuggerStepThrough makes
  ''' the debugger step over these accessors, and DesignerCategory("code") makes the IDE open the
  ''' class in code view rather than a designer.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
   System.SerializableAttribute(),  _
   System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.ComponentModel.DesignerCategoryAttribute("code"),  _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
  Public Class efeitoSuspensivoED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for codGddMotEfeitoSusp; as a Short it holds -32768 to 32767, and an incoming
    ''' XML value outside that range makes deserialization fail instead of being truncated.
    ''' </summary>
    Private codGddMotEfeitoSuspField As Short
    
    ''' <summary>
    ''' Every Specified flag starts False, so a freshly constructed instance writes none of its
    ''' value-type elements until the matching flags are set.
    ''' </summary>
    Private codGddMotEfeitoSuspFieldSpecified As Boolean
    
    Private codGddMotLiberSuspField As Short
    
    Private codGddMotLiberSuspFieldSpecified As Boolean
    
    Private codProcessoPenalidadeField As Long
    
    Private codProcessoPenalidadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed fields such as this one have no Specified partner; when left as Nothing the
    ''' element is omitted from the XML.
    ''' </summary>
    Private controlePropriedadesField As controlePropriedadesOrg
    
    Private dadosSessaoField As sessionED
    
    ''' <summary>
    ''' Three fields share the documentoExternoED type and are told apart only by element name;
    ''' assigning one instance to two of them writes it twice, and reading back yields two separate
    ''' objects.
    ''' </summary>
    Private documentoExternoEDField As documentoExternoED
    
    Private documentoExternoEDIncField As documentoExternoED
    
    Private documentoExternoEDLibField As documentoExternoED
    
    ''' <summary>
    ''' Holds the default Date value until assigned, but that default reaches the XML only if
    ''' dthLiberacaoSpecified is also True.
    ''' </summary>
    Private dthLiberacaoField As Date
    
    Private dthLiberacaoFieldSpecified As Boolean
    
    Private dthSuspensaoField As Date
    
    Private dthSuspensaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing in this class keeps nroIntDocExtInc in step with documentoExternoEDInc; each is set
    ''' and serialized on its own.
    ''' </summary>
    Private nroIntDocExtIncField As Integer
    
    Private nroIntDocExtIncFieldSpecified As Boolean
    
    Private nroIntDocExtLibField As Integer
    
    Private nroIntDocExtLibFieldSpecified As Boolean
    
    Private nroIntEfeitoSuspensivoField As Integer
    
    Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Nothing string omits the element, while an empty string is written as an empty element, so
    ''' the two reach the service differently.
    ''' </summary>
    Private observacaoEfeitoField As String
    
    Private observacaoLiberacaoField As String
    
    ''' <summary>
    ''' SByte limits tpEfeitoSuspensivo to -128 through 127; assigning a larger Integer such as 200
    ''' throws an OverflowException under VB's default checked conversion.
    ''' </summary>
    Private tpEfeitoSuspensivoField As SByte
    
    Private tpEfeitoSuspensivoFieldSpecified As Boolean
    
    Private tpSituacaoField As SByte
    
    Private tpSituacaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order values 0 through 16 fix the sequence in which this class's elements are written;
    ''' XmlSerializer requires that once one member has an Order, every serialized member has one,
    ''' so a new property needs its own number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property codGddMotEfeitoSusp() As Short
      Get
        ' The getter ignores the Specified flag, so reading a value that was never received
        ' returns 0 rather than signalling absence; check codGddMotEfeitoSuspSpecified first.
        Return Me.codGddMotEfeitoSuspField
      End Get
      Set
        ' The field is assigned before the event fires so that handlers reading the property see
        ' the new value.
        Me.codGddMotEfeitoSuspField = value
        ' Raised on every assignment, including when the new value equals the old one, so
        ' listeners may see repeated notifications.
        Me.RaisePropertyChanged("codGddMotEfeitoSusp")
      End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML; the serializer links it to codGddMotEfeitoSusp only
    ''' by the member name plus "Specified", so renaming either side breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codGddMotEfeitoSuspSpecified() As Boolean
      Get
        Return Me.codGddMotEfeitoSuspFieldSpecified
      End Get
      Set
        ' Setting the flag does not touch codGddMotEfeitoSuspField; marking it True without
        ' assigning a value writes 0.
        Me.codGddMotEfeitoSuspFieldSpecified = value
        ' The flag raises its own notification under its own name, separate from the value's, so a
        ' caller setting both gets two events.
        Me.RaisePropertyChanged("codGddMotEfeitoSuspSpecified")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property codGddMotLiberSusp() As Short
      Get
        Return Me.codGddMotLiberSuspField
      End Get
      Set
        Me.codGddMotLiberSuspField = value
        Me.RaisePropertyChanged("codGddMotLiberSusp")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codGddMotLiberSuspSpecified() As Boolean
      Get
        Return Me.codGddMotLiberSuspFieldSpecified
      End Get
      Set
        Me.codGddMotLiberSuspFieldSpecified = value
        Me.RaisePropertyChanged("codGddMotLiberSuspSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' For example, codProcessoPenalidade = 1234 with the flag left False writes nothing; after
    ''' codProcessoPenalidadeSpecified = True the element with text 1234 is written third, matching
    ''' Order 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property codProcessoPenalidade() As Long
      Get
        Return Me.codProcessoPenalidadeField
      End Get
      Set
        ' A Long accepts the full 64-bit range, so no narrowing happens here, unlike the Short and
        ' SByte members.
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
    ''' When assigned, the whole controlePropriedadesOrg object is serialized as a nested element;
    ''' setting Nothing removes it from the output entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
    ''' dadosSessao is written fifth here (Order 4), but sits at Order 6 in informacaoPostalED; the
    ''' two classes keep independent element sequences.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
    ''' The property shares its name with its type; the element name written is this property's
    ''' name, not derived from the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property documentoExternoED() As documentoExternoED
      Get
        Return Me.documentoExternoEDField
      End Get
      Set
        Me.documentoExternoEDField = value
        Me.RaisePropertyChanged("documentoExternoED")
      End Set
    End Property
    
    ''' <summary>
    ''' The Inc and Lib variants follow at Orders 6 and 7, so the three documentoExternoED elements
    ''' always appear in this fixed order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property documentoExternoEDInc() As documentoExternoED
      Get
        Return Me.documentoExternoEDIncField
      End Get
      Set
        Me.documentoExternoEDIncField = value
        Me.RaisePropertyChanged("documentoExternoEDInc")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property documentoExternoEDLib() As documentoExternoED
      Get
        Return Me.documentoExternoEDLibField
      End Get
      Set
        Me.documentoExternoEDLibField = value
        Me.RaisePropertyChanged("documentoExternoEDLib")
      End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes a Date as an xs:dateTime whose offset depends on the value's Kind: a
    ''' UTC value gets a Z suffix, a Local one an offset, an Unspecified one neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property dthLiberacao() As Date
      Get
        Return Me.dthLiberacaoField
      End Get
      Set
        ' Assigning a date does not set dthLiberacaoSpecified; without that second step the date
        ' is silently dropped on serialization.
        Me.dthLiberacaoField = value
        Me.RaisePropertyChanged("dthLiberacao")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dthLiberacaoSpecified() As Boolean
      Get
        Return Me.dthLiberacaoFieldSpecified
      End Get
      Set
        Me.dthLiberacaoFieldSpecified = value
        Me.RaisePropertyChanged("dthLiberacaoSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' dthSuspensao is serialized independently of dthLiberacao; the class does not check that one
    ''' precedes the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property dthSuspensao() As Date
      Get
        Return Me.dthSuspensaoField
      End Get
      Set
        Me.dthSuspensaoField = value
        Me.RaisePropertyChanged("dthSuspensao")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dthSuspensaoSpecified() As Boolean
      Get
        Return Me.dthSuspensaoFieldSpecified
      End Get
      Set
        Me.dthSuspensaoFieldSpecified = value
        Me.RaisePropertyChanged("dthSuspensaoSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' When deserialized, the serializer assigns this value and then sets nroIntDocExtIncSpecified
    ''' through its setter, so PropertyChanged fires for both during a read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
    Public Property nroIntDocExtInc() As Integer
      Get
        Return Me.nroIntDocExtIncField
      End Get
      Set
        Me.nroIntDocExtIncField = value
        Me.RaisePropertyChanged("nroIntDocExtInc")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntDocExtIncSpecified() As Boolean
      Get
        Return Me.nroIntDocExtIncFieldSpecified
      End Get
      Set
        Me.nroIntDocExtIncFieldSpecified = value
        Me.RaisePropertyChanged("nroIntDocExtIncSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' Same value-plus-flag pattern as nroIntDocExtInc; nothing in this class links it to
    ''' documentoExternoEDLib.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
    Public Property nroIntDocExtLib() As Integer
      Get
        Return Me.nroIntDocExtLibField
      End Get
      Set
        Me.nroIntDocExtLibField = value
        Me.RaisePropertyChanged("nroIntDocExtLib")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntDocExtLibSpecified() As Boolean
      Get
        Return Me.nroIntDocExtLibFieldSpecified
      End Get
      Set
        Me.nroIntDocExtLibFieldSpecified = value
        Me.RaisePropertyChanged("nroIntDocExtLibSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' Order 12 places this element after the two document numbers; renumbering changes the written
    ''' element order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
    Public Property nroIntEfeitoSuspensivo() As Integer
      Get
        Return Me.nroIntEfeitoSuspensivoField
      End Get
      Set
        Me.nroIntEfeitoSuspensivoField = value
        Me.RaisePropertyChanged("nroIntEfeitoSuspensivo")
      End Set
    End Property
    
    ''' <summary>
    ''' A False flag omits nroIntEfeitoSuspensivo even when its value is nonzero, for example 57
    ''' stays off the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntEfeitoSuspensivoSpecified() As Boolean
      Get
        Return Me.nroIntEfeitoSuspensivoFieldSpecified
      End Get
      Set
        Me.nroIntEfeitoSuspensivoFieldSpecified = value
        Me.RaisePropertyChanged("nroIntEfeitoSuspensivoSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' String elements need no flag because Nothing already expresses absence to the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
    Public Property observacaoEfeito() As String
      Get
        Return Me.observacaoEfeitoField
      End Get
      Set
        Me.observacaoEfeitoField = value
        Me.RaisePropertyChanged("observacaoEfeito")
      End Set
    End Property
    
    ''' <summary>
    ''' observacaoLiberacao is independent of observacaoEfeito; either may be Nothing while the
    ''' other is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
    Public Property observacaoLiberacao() As String
      Get
        Return Me.observacaoLiberacaoField
      End Get
      Set
        Me.observacaoLiberacaoField = value
        Me.RaisePropertyChanged("observacaoLiberacao")
      End Set
    End Property
    
    ''' <summary>
    ''' Carried as an SByte, matching an XML byte type; values from -128 to 127 round-trip, anything
    ''' else fails when read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
    Public Property tpEfeitoSuspensivo() As SByte
      Get
        Return Me.tpEfeitoSuspensivoField
      End Get
      Set
        Me.tpEfeitoSuspensivoField = value
        Me.RaisePropertyChanged("tpEfeitoSuspensivo")
      End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpEfeitoSuspensivoSpecified() As Boolean
      Get
        Return Me.tpEfeitoSuspensivoFieldSpecified
      End Get
      Set
        Me.tpEfeitoSuspensivoFieldSpecified = value
        Me.RaisePropertyChanged("tpEfeitoSuspensivoSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' tpSituacao follows the same SByte range and value-plus-flag pattern as tpEfeitoSuspensivo.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
    Public Property tpSituacao() As SByte
      Get
        Return Me.tpSituacaoField
      End Get
      Set
        Me.tpSituacaoField = value
        Me.RaisePropertyChanged("tpSituacao")
      End Set
    End Property
    
    ''' <summary>
    ''' This is the last member written, but the XmlIgnore flag itself never appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpSituacaoSpecified() As Boolean
      Get
        Return Me.tpSituacaoFieldSpecified
      End Get
      Set
        Me.tpSituacaoFieldSpecified = value
        Me.RaisePropertyChanged("tpSituacaoSpecified")
      End Set
    End Property
    
    ''' <summary>
    ''' The event backs every setter in the class; with no subscribers RaiseEvent does nothing, so
    ''' plain serialization works without handlers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so derived classes can raise the same notification; each setter passes its name as
    ''' a literal string, so renaming a property requires updating that string too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      ' A new PropertyChangedEventArgs is allocated per call, with Me as sender so handlers can
      ' tell which instance changed.
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
  End Class
  
  ''' <summary>
  ''' Uses the same XML type namespace as efeitoSuspensivoED; the two classes share member names
  ''' such as codProcessoPenalidade and dadosSessao but no state.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
   System.SerializableAttribute(),  _
   System.Diagnostics.DebuggerStepThroughAttribute(),  _
   System.ComponentModel.DesignerCategoryAttribute("code"),  _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
  Public Class informacaoPostalED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' String fields in this class (areaSedex, arquivo, the destinatario fields, placaVeicOrigEnd,
    ''' sedexFormatado, serieAR) are all omitted from the XML when Nothing.
    ''' </summary>
    Private areaSedexField As String
    
    Private arquivoField As String
    
    ''' <summary>
    ''' Held as an Integer, so leading zeros do not survive: a value entered as 01234567 is stored
    ''' as 1234567 and written without the leading zero.
    ''' </summary>
    Private cepDestinatarioField As Integer
    
    Private cepDestinatarioFieldSpecified As Boolean
    
    ''' <summary>
    ''' SByte range -128 through 127, with codGddOrigEndSpecified deciding whether it is written.
    ''' </summary>
    Private codGddOrigEndField As SByte
    
    Private codGddOrigEndFieldSpecified As Boolean
    
    Private codGddRetornoSedexField As Short
    
    Private codGddRetornoSedexFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same element name and type as in efeitoSuspensivoED, but a separate field with its own flag.
    ''' </summary>
    Private codProcessoPenalidadeField As Long
    
    Private codProcessoPenalidadeFieldSpecified As Boolean
    
    Private dadosSessaoField As sessionED
    
    ''' <summary>
    ''' Four Date fields each carry their own Specified flag, so any subset of the dates can be
    ''' sent.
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
    ''' nrSequencialImpressao and nrSequencialImpressaoFinal are stored separately; nothing here
    ''' enforces that the final number is not below the starting one.
    ''' </summary>
    Private nrSequencialImpressaoField As Integer
    
    Private nrSequencialImpressaoFieldSpecified As Boolean
    
    Private nrSequencialImpressaoFinalField As Integer
    
    Private nrSequencialImpressaoFinalFieldSpecified As Boolean
    
    Private nroIntInfPostalField As Integer
    
    Private nroIntInfPostalFieldSpecified As Boolean
    
    ''' <summary>
    ''' An SByte caps nroPaginas at 127; assigning 128 from an Integer throws an OverflowException.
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
    ''' qtdTentativas is also an SByte, limiting it to 127.
    ''' </summary>
    Private qtdTentativasField As SByte
    
    Private qtdTentativasFieldSpecified As Boolean
    
    Private sedexFormatadoField As String
    
    Private serieARField As String
    
    Private ufDestinatarioField As String
    
    ''' <summary>
    ''' This class orders its 25 serialized elements from 0 through 24; all other members are flags
    ''' marked XmlIgnore.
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
    ''' A 0 written here is indistinguishable from a real 0, so absence must be signalled by leaving
    ''' cepDestinatarioSpecified False.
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
    ''' Linked to cepDestinatario only through the name suffix "Specified"; XmlSerializer sets it
    ''' True when the element is present in incoming XML.
    ''' </summary>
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
    ''' Short range -32768 to 32767; out-of-range XML values fail deserialization.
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
    ''' The nested session object is serialized as the seventh element here; Nothing omits it.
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
    ''' dthArquivo, dthPostagem, dthRetorno and dthSedex are written in that order at Orders 7
    ''' through 10.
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
    ''' As with every Date here, the value is written only when dthPostagemSpecified is True.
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
    
    ''' <summary>
    ''' The last of the four dates; the class does not compare it with the others.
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
    ''' Start of the printing sequence pair at Orders 14 and 15; each needs its own Specified flag
    ''' set before it is written.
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
    ''' nroIntInfPostal follows the same value-plus-flag pattern; its getter returns 0 when never
    ''' set or received.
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
    ''' A Long, so sedex numbers up to the full 64-bit range fit without narrowing.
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
    ''' nsa is an Integer and is written only when nsaSpecified is True.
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
    ''' Plain string element; no format is checked on assignment.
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
    ''' Order 21 places qtdTentativas after placaVeicOrigEnd and before sedexFormatado in the
    ''' output.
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
    ''' sedexFormatado is a free string; assigning it does not parse or update nroSedex.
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
    ''' ufDestinatario is the final element, Order 24; any new member needs a higher Order number to
    ''' be appended after it.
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
    ''' Same notification contract as in efeitoSuspensivoED, but a separate event on a separate
    ''' class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter of this class with its property name; a mistyped literal would notify
    ''' under the wrong name without any error.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      ' Handlers run synchronously inside the setter, so an exception thrown by a handler
      ' propagates out of the property assignment.
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
  End Class
End Namespace
