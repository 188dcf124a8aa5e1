' Defines five XML-serializable data classes that carry a person record, a penalty-closing reason,
' an official-body type, a responsible sector and an authority, all in the GpnInformacaoPostalWS
' namespace. Each class keeps every value in a private field behind a public property. Each setter
' stores the value and then raises PropertyChanged with that property's name, so observers see
' each assignment. Value-type members are paired with an XmlIgnore'd Boolean ...Specified flag,
' which XmlSerializer reads to decide whether to write the element and sets when it reads one.
' Order numbers starting at 0 in each class fix the element sequence, and every class nests a
' sessionED under dadosSessao.
Option Strict Off
Option Explicit On

Namespace GpnInformacaoPostalWS
    
    ''' <summary>
    ''' Holds one individual record. XmlType puts the type in the service namespace while each child
    ''' element is written unqualified, and DebuggerStepThrough makes the debugger step over these
    ''' accessors. Unlike the four classes below, it has no controlePropriedades member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class individuoKgid251ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed member with no Specified companion: XmlSerializer writes the dadosSessao
        ''' element whenever this is not Nothing and omits it when it is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer defaults to 0, so a 0 here cannot tell an absent element from a real zero; the
        ''' Specified field that follows is what records presence.
        ''' </summary>
        Private k251CodIndivField As Integer
        
        ''' <summary>
        ''' Stays False until a caller sets k251CodIndivSpecified or the deserializer reads a
        ''' k251CodIndiv element; while it is False the element is left out of the XML even if
        ''' k251CodIndiv was assigned.
        ''' </summary>
        Private k251CodIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long rather than Integer, so values above 2,147,483,647, such as a twelve-digit number,
        ''' fit without overflow; presence is tracked separately by k251CpfFieldSpecified.
        ''' </summary>
        Private k251CpfField As Long
        
        Private k251CpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified flag, so the reference itself signals presence: Nothing
        ''' leaves the element out of the XML.
        ''' </summary>
        Private k251IdentidadeField As String
        
        ''' <summary>
        ''' SByte holds -128 to 127 and maps to xs:byte; reading an element whose value falls
        ''' outside that range makes deserialization fail rather than truncate.
        ''' </summary>
        Private k251MortoField As SByte
        
        Private k251MortoFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        ''' <summary>
        ''' Second Long member; like k251Cpf, its zero default means something only when
        ''' k251RegistroFieldSpecified is True.
        ''' </summary>
        Private k251RegistroField As Long
        
        Private k251RegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element with its own presence flag below; this pair and the k251SamdValid pair
        ''' follow the same rule: the value is sent only when its flag is True.
        ''' </summary>
        Private k251SamdNascField As Integer
        
        Private k251SamdNascFieldSpecified As Boolean
        
        Private k251SamdValidField As Integer
        
        Private k251SamdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' k251Situacao is kept as a raw Integer; this class enforces no range or set of allowed
        ''' values, so any Integer is stored and sent as given.
        ''' </summary>
        Private k251SituacaoField As Integer
        
        Private k251SituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four k251Uf... strings are plain optional elements with no length or content checks
        ''' here; any assigned string is written verbatim, escaped as XML text by the serializer.
        ''' </summary>
        Private k251Uf1ahabField As String
        
        Private k251UfDominioField As String
        
        Private k251UfIdentField As String
        
        Private k251UfPguField As String
        
        ''' <summary>
        ''' Order 0 makes dadosSessao the first child element. Because members carry Order,
        ''' XmlSerializer requires every serialized member of the class to carry one, and adding a
        ''' property without it makes serializer construction throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a PropertyChanged handler
                ' that reads dadosSessao back already sees the new value.
                Me.dadosSessaoField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter makes no comparison.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts k251CodIndiv right after dadosSessao; Order values must be unique within
        ''' the class, and renumbering changes the element sequence that is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                ' Assigning the value does not touch k251CodIndivSpecified, so a caller building a
                ' request must also set that flag to True or the element is dropped. Example:
                ' k251CodIndiv = 42 with the flag still False writes no k251CodIndiv element.
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer recognises the member
        ''' name plus Specified pattern and uses the flag only to decide whether k251CodIndiv is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own PropertyChanged, separate from k251CodIndiv's,
                ' so a caller that sets both gets two notifications, one per property.
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 follows k251CodIndiv; this Long is written as xs:long, plain decimal digits
        ''' without separators.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251Cpf() As Long
            Get
                Return Me.k251CpfField
            End Get
            Set
                ' Setting k251Cpf to 0 and k251CpfSpecified to True sends an explicit 0 element,
                ' which differs from leaving the flag False and sending nothing.
                Me.k251CpfField = value
                Me.RaisePropertyChanged("k251Cpf")
            End Set
        End Property
        
        ''' <summary>
        ''' When the deserializer finds a k251Cpf element it sets this flag to True. After reading a
        ''' reply, test the flag before using k251Cpf, since an absent element leaves the value 0
        ''' and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CpfSpecified() As Boolean
            Get
                Return Me.k251CpfFieldSpecified
            End Get
            Set
                Me.k251CpfFieldSpecified = value
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3; a string element with no Specified partner, so it is written whenever the
        ''' property is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Identidade() As String
            Get
                Return Me.k251IdentidadeField
            End Get
            Set
                Me.k251IdentidadeField = value
                Me.RaisePropertyChanged("k251Identidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Under Option Strict Off, code can assign an Integer here directly, and a value
        ''' such as 200 then throws OverflowException at the conversion, before this setter runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set
                ' Nothing is validated here, so any value from -128 to 127 is accepted and
                ' reported as a change; this class defines no meaning for particular values.
                Me.k251MortoField = value
                Me.RaisePropertyChanged("k251Morto")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for k251Morto. Because SByte also defaults to 0, a deserialized object
        ''' with this flag False and k251Morto 0 came from XML that had no k251Morto element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251MortoSpecified() As Boolean
            Get
                Return Me.k251MortoFieldSpecified
            End Get
            Set
                Me.k251MortoFieldSpecified = value
                Me.RaisePropertyChanged("k251MortoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places k251Nome between k251Morto and k251Registro in the written element
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6; same Long handling as k251Cpf, paired with k251RegistroSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the deserializer when k251Registro is present; callers that send
        ''' k251Registro must set it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7; an Integer element emitted only when k251SamdNascSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k251SamdNasc() As Integer
            Get
                Return Me.k251SamdNascField
            End Get
            Set
                Me.k251SamdNascField = value
                Me.RaisePropertyChanged("k251SamdNasc")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag and the value are separate fields, so setting this to False suppresses the
        ''' element without resetting k251SamdNasc to 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdNascSpecified() As Boolean
            Get
                Return Me.k251SamdNascFieldSpecified
            End Get
            Set
                Me.k251SamdNascFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdNascSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8; k251SamdValid behaves like k251SamdNasc, including the separate presence flag
        ''' below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                ' Raises PropertyChanged under the Specified name, so observers can track presence
                ' changes apart from value changes.
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9; the last numeric element in this class, followed only by the four k251Uf...
        ''' strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k251Situacao() As Integer
            Get
                Return Me.k251SituacaoField
            End Get
            Set
                Me.k251SituacaoField = value
                Me.RaisePropertyChanged("k251Situacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for k251Situacao; XmlIgnore keeps it from being written as an element of
        ''' its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SituacaoSpecified() As Boolean
            Get
                Return Me.k251SituacaoFieldSpecified
            End Get
            Set
                Me.k251SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k251SituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 begins the closing block of four string elements, numbered 10 to 13 in
        ''' declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k251Uf1ahab() As String
            Get
                Return Me.k251Uf1ahabField
            End Get
            Set
                Me.k251Uf1ahabField = value
                Me.RaisePropertyChanged("k251Uf1ahab")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11; when this is Nothing, k251UfDominio is left out while the neighbouring
        ''' k251Uf... elements are still written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k251UfDominio() As String
            Get
                Return Me.k251UfDominioField
            End Get
            Set
                Me.k251UfDominioField = value
                Me.RaisePropertyChanged("k251UfDominio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k251UfIdent() As String
            Get
                Return Me.k251UfIdentField
            End Get
            Set
                Me.k251UfIdentField = value
                Me.RaisePropertyChanged("k251UfIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13 is the highest in this class, so k251UfPgu is always the last child element
        ''' when present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k251UfPgu() As String
            Get
                Return Me.k251UfPguField
            End Get
            Set
                Me.k251UfPguField = value
                Me.RaisePropertyChanged("k251UfPgu")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged; handlers attached here receive the instance as sender
        ''' and the property name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications through the same event; the name
        ''' is passed through unchecked, so a misspelled name reaches handlers as given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the event needs no Nothing
            ' check before it is raised.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one penalty-closing reason: a controlePropriedades block, session data, the descricao
    ''' and indAtivo strings, an Integer number with a presence flag, and an SByte tpEncerramento
    ''' with a presence flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' controlePropriedadesOrg is another reference member with no Specified flag; Nothing
        ''' omits its element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' indAtivo is a string, not a Boolean, so any assigned text is written unchanged; this
        ''' class enforces no set of allowed values.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' nroIntMotEncerrPenl defaults to 0, and only the Specified field beside it tells a sent 0
        ''' from an absent element.
        ''' </summary>
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, so values outside -128 to 127 cannot be held; reading such a value from XML fails
        ''' during deserialization.
        ''' </summary>
        Private tpEncerramentoField As SByte
        
        Private tpEncerramentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0; this class puts controlePropriedades first, which moves dadosSessao to Order 1
        ''' compared with individuoKgid251ED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' Stores the string as given; Nothing later drops the descricao element from the
                ' output.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4; written only when nroIntMotEncerrPenlSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                ' Assigning a number here without also setting nroIntMotEncerrPenlSpecified leaves
                ' the element unsent.
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this flag on read when the element exists, and XmlIgnore keeps the
        ''' flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5, the last element. As with k251Morto, an Integer assigned here under Option
        ''' Strict Off is narrowed at the call site and overflows above 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for tpEncerramento; tpEncerramento 0 with this flag False means no element
        ''' was read and none will be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set
                Me.tpEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event and RaisePropertyChanged helper; none
        ''' shares a base class beyond Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called once by every setter of this class on each assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one official-body type: controlePropriedades, session data, descricao, indAtivo, a
    ''' numeric identifier with a presence flag, and a sigla string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' The only Integer member of this class, and so the only one with a Specified companion.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        ''' <summary>
        ''' sigla has no length limit here; any string is stored and serialized.
        ''' </summary>
        Private siglaField As String
        
        ''' <summary>
        ''' Order 0 again for controlePropriedades; numbering restarts in each class because Order
        ''' applies per type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4; emitted only when nroIntTipoOrgaoOficialSpecified is True, whatever value this
        ''' holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore'd presence flag; after a read, False here means nroIntTipoOrgaoOficial keeps
        ''' its default 0 because no element was present.
        ''' </summary>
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
        ''' Order 5, the final element; sigla follows the numeric identifier in the written
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' For each assignment, handlers get a new PropertyChangedEventArgs carrying the property
        ''' name used in the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one responsible sector: controlePropriedades, session data, descricao, and two Integer
    ''' identifiers, each with its own presence flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Both Integer fields in this class have separate Specified flags, so either identifier
        ''' can be sent alone or both can be sent together.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' autoridadeOrgaoED has a member with the same name and type; each class keeps its own
        ''' copy and flag.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Order 3; nroIntSetorRespOrgao is written only if its Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntSetorRespOrgao() As Integer
            Get
                Return Me.nroIntSetorRespOrgaoField
            End Get
            Set
                Me.nroIntSetorRespOrgaoField = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this to True when nroIntSetorRespOrgao is present in the XML it
        ''' reads, and leaves it False otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Example: with nroIntSetorRespOrgaoSpecified True and nroIntVaraSpecified False,
        ''' the sector number element is written and no nroIntVara element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of nroIntSetorRespOrgaoSpecified; setting one flag never changes the other.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same per-class notification helper; nothing is batched, so setting a value and then its
        ''' flag raises two events.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one authority: the cargo and nome strings, controlePropriedades, session data, and two
    ''' Integer identifiers with presence flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class autoridadeOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' cargo is a plain optional string; Nothing omits it.
        ''' </summary>
        Private cargoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private nomeField As String
        
        Private nroIntAutoridadeOrgaoField As Integer
        
        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts cargo before controlePropriedades here, so this class's element order
        ''' differs from the other three classes that carry controlePropriedades.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
                Me.RaisePropertyChanged("cargo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1; controlePropriedades is nested as a child element whose contents are defined by
        ''' controlePropriedadesOrg.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Order 3; nome is written between dadosSessao and nroIntAutoridadeOrgao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4; written only when nroIntAutoridadeOrgaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntAutoridadeOrgao() As Integer
            Get
                Return Me.nroIntAutoridadeOrgaoField
            End Get
            Set
                Me.nroIntAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntAutoridadeOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5, the last element; nroIntVara is written only when nroIntVaraSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, False here means the XML had no nroIntVara element, even though
        ''' nroIntVara reads 0.
        ''' </summary>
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
        ''' Handlers run synchronously inside the setter on the assigning thread, after the field
        ''' has already changed, so an exception thrown by a handler reaches the caller with the new
        ''' value in place.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built for each call, and the sender is always this
            ' instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
