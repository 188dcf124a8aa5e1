' Carries one record of person, document and status values that XmlSerializer writes to and reads
' from XML elements in the namespace named on the class, in the fixed sequence set by each Order
' value. Each value-type member that may be absent is paired with a Boolean flag. The serializer
' writes that element only while the flag is True, and sets the flag to True when it reads the
' element, so callers must set both the value and its flag. Strings and the two nested objects are
' left out of the output while they are Nothing. Every setter, the flag setters included, ends in
' RaisePropertyChanged, so listeners hear of each assignment whether or not the value changed.
Namespace GpnCondutorWS

    ''' <summary>
    ''' The XmlType namespace names the schema type, but every element below is marked Unqualified,
    ''' so child elements are written and matched with no namespace. XmlSerializer skips children
    ''' that arrive namespace-qualified as unknown nodes, which leaves the matching properties at
    ''' their defaults. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")> _
    Public Class condutorGpnED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Pairs with anoAutorizK253FieldSpecified. Zero is both the Integer default and a legal
        ''' value, so only the flag tells a value that was never set apart from a zero that should
        ''' be sent.
        ''' </summary>
        Private anoAutorizK253Field As Integer

        ''' <summary>
        ''' Starts False like every flag here, so a new instance writes none of the flagged elements
        ''' until a caller opts each one in.
        ''' </summary>
        Private anoAutorizK253FieldSpecified As Boolean

        ''' <summary>
        ''' A Nothing string produces no element. An empty string produces an empty element, and
        ''' reading that element back gives an empty string, not Nothing.
        ''' </summary>
        Private categoriaField As String

        Private codAutorizK253Field As Integer

        Private codAutorizK253FieldSpecified As Boolean

        ''' <summary>
        ''' Long holds the full 64-bit range. Incoming text that does not parse as a Long makes the
        ''' whole Deserialize call fail, not just this member.
        ''' </summary>
        Private codIndivField As Long

        Private codIndivFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' SByte only holds -128 through 127. On reading, element text outside that range, for
        ''' example 200, raises an error from the serializer, and on writing the value appears as a
        ''' plain signed number.
        ''' </summary>
        Private codSituacaoField As SByte

        Private codSituacaoFieldSpecified As Boolean

        Private codTipoConsultaField As Integer

        Private codTipoConsultaFieldSpecified As Boolean

        ''' <summary>
        ''' Read and written as raw text. Nothing here checks or splits its contents.
        ''' </summary>
        Private combinacaoCategoriasField As String

        ''' <summary>
        ''' No Specified partner exists for this or the next Boolean, so both are always written,
        ''' and False is sent even when a caller never touched it. On reading, a missing element
        ''' leaves the default False, so the receiver cannot tell "absent" from "false".
        ''' </summary>
        Private consultaEnderecoField As Boolean

        Private consultaSituacaoCNHField As Boolean

        Private cpfField As Long

        Private cpfFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a nested object whose own type decides how its children serialize. When it is
        ''' Nothing, no dadosSessao element is written at all.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descTpDoctoField As String

        Private emiteCnhK161Field As SByte

        Private emiteCnhK161FieldSpecified As Boolean

        ''' <summary>
        ''' Nested object written as one child element named after the property. Like dadosSessao it
        ''' has no flag, and Nothing is what keeps it out of the output.
        ''' </summary>
        Private enderCondutorGpnEDField As enderCondutorGpnED

        Private formRenachK161Field As String

        Private identidadeField As String

        Private indRecolheField As SByte

        Private indRecolheFieldSpecified As Boolean

        Private maeField As String

        ''' <summary>
        ''' Uses the same SByte-plus-flag pattern as the other small codes. The flag, not the stored
        ''' number, decides whether the element appears.
        ''' </summary>
        Private mortoField As SByte

        Private mortoFieldSpecified As Boolean

        Private nomeField As String

        Private nroFormCnhField As Long

        Private nroFormCnhFieldSpecified As Boolean

        Private nroProtocoloGpdField As Long

        Private nroProtocoloGpdFieldSpecified As Boolean

        Private orgaoIdentField As String

        Private paiField As String

        Private permissaoField As SByte

        Private permissaoFieldSpecified As Boolean

        Private registroField As Long

        Private registroFieldSpecified As Boolean

        ''' <summary>
        ''' This and the next two Integer members are each sent only when their flag is True. For
        ''' example, samdEmissao = 0 with samdEmissaoSpecified False writes nothing, while the same
        ''' 0 with the flag True writes an element containing 0.
        ''' </summary>
        Private samdEmissaoField As Integer

        Private samdEmissaoFieldSpecified As Boolean

        Private samdNascField As Integer

        Private samdNascFieldSpecified As Boolean

        Private samdValidField As Integer

        Private samdValidFieldSpecified As Boolean

        Private sexoField As SByte

        Private sexoFieldSpecified As Boolean

        Private situacaoCnhField As String

        Private situacaoK161Field As SByte

        Private situacaoK161FieldSpecified As Boolean

        Private solEmissaoK161Field As SByte

        Private solEmissaoK161FieldSpecified As Boolean

        ''' <summary>
        ''' Enum values are written as the enum's XML member names, not as numbers. Element text
        ''' that matches no member makes deserialization fail.
        ''' </summary>
        Private tipoConsultaField As tipoPesquisaIndividuoEnum

        Private tipoConsultaFieldSpecified As Boolean

        Private tpDoctoField As SByte

        Private tpDoctoFieldSpecified As Boolean

        Private tpRegistroField As SByte

        Private tpRegistroFieldSpecified As Boolean

        Private ufDominioField As String

        Private ufIdentField As String

        ''' <summary>
        ''' The Order values run without gaps from 0 here to 38 on ufIdent and fix the element
        ''' sequence on output. Once any member uses Order, XmlSerializer requires it on every
        ''' serialized member, so a new element needs its own Order too, or the serializer cannot be
        ''' built for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property anoAutorizK253() As Integer
            Get
                Return Me.anoAutorizK253Field
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads the
                ' property sees the new value. If a handler throws, the assignment has already
                ' happened.
                Me.anoAutorizK253Field = value
                Me.RaisePropertyChanged("anoAutorizK253")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. The serializer finds it
        ''' only by the name pattern of the member plus "Specified", so renaming either side
        ''' silently breaks the pairing and the element is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoAutorizK253Specified() As Boolean
            Get
                Return Me.anoAutorizK253FieldSpecified
            End Get
            Set
                ' Flag changes raise their own notification under the flag's name, separate from
                ' the value's. Setting a value and then its flag therefore produces two events.
                Me.anoAutorizK253FieldSpecified = value
                Me.RaisePropertyChanged("anoAutorizK253Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property categoria() As String
            Get
                Return Me.categoriaField
            End Get
            Set
                ' Assigning the same string again still raises the event, because no comparison is
                ' made before raising.
                Me.categoriaField = value
                Me.RaisePropertyChanged("categoria")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codAutorizK253() As Integer
            Get
                Return Me.codAutorizK253Field
            End Get
            Set
                Me.codAutorizK253Field = value
                Me.RaisePropertyChanged("codAutorizK253")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codAutorizK253Specified() As Boolean
            Get
                Return Me.codAutorizK253FieldSpecified
            End Get
            Set
                Me.codAutorizK253FieldSpecified = value
                Me.RaisePropertyChanged("codAutorizK253Specified")
            End Set
        End Property

        ''' <summary>
        ''' Example: setting codIndiv = 42 alone writes no codIndiv element, because
        ''' codIndivSpecified is still False. Setting codIndivSpecified = True as well produces the
        ''' element with 42. The two assignments can come in either order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        ''' <summary>
        ''' After a read, this is True exactly when the incoming XML held a codIndiv element.
        ''' Consumers can use it to tell a received 0 from a missing value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Carries a small signed code. Its meaning is not interpreted anywhere in this class, and
        ''' no range check beyond the SByte limits is applied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property codSituacao() As SByte
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Pairs with codTipoConsultaSpecified and, like it, is independent of the tipoConsulta
        ''' enum property. Nothing here keeps the two consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property codTipoConsulta() As Integer
            Get
                Return Me.codTipoConsultaField
            End Get
            Set
                Me.codTipoConsultaField = value
                Me.RaisePropertyChanged("codTipoConsulta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTipoConsultaSpecified() As Boolean
            Get
                Return Me.codTipoConsultaFieldSpecified
            End Get
            Set
                Me.codTipoConsultaFieldSpecified = value
                Me.RaisePropertyChanged("codTipoConsultaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property combinacaoCategorias() As String
            Get
                Return Me.combinacaoCategoriasField
            End Get
            Set
                Me.combinacaoCategoriasField = value
                Me.RaisePropertyChanged("combinacaoCategorias")
            End Set
        End Property

        ''' <summary>
        ''' Always serialized, as noted for the field, so a receiver always sees an explicit true or
        ''' false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property consultaEndereco() As Boolean
            Get
                Return Me.consultaEnderecoField
            End Get
            Set
                Me.consultaEnderecoField = value
                Me.RaisePropertyChanged("consultaEndereco")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property consultaSituacaoCNH() As Boolean
            Get
                Return Me.consultaSituacaoCNHField
            End Get
            Set
                Me.consultaSituacaoCNHField = value
                Me.RaisePropertyChanged("consultaSituacaoCNH")
            End Set
        End Property

        ''' <summary>
        ''' A Long with a flag. Example: cpf = 12345678901 with cpfSpecified True writes that digit
        ''' string. Leading zeros in a number cannot survive as Long, so any leading zeros in
        ''' incoming text are dropped on reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The notification fires only when the reference itself is replaced. Changes made to
        ''' members of the nested object do not raise PropertyChanged on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property descTpDocto() As String
            Get
                Return Me.descTpDoctoField
            End Get
            Set
                Me.descTpDoctoField = value
                Me.RaisePropertyChanged("descTpDocto")
            End Set
        End Property

        ''' <summary>
        ''' This member and every other K161-named SByte member follow the same flag pattern. Each
        ''' flag is independent, so enabling one does not enable the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property emiteCnhK161() As SByte
            Get
                Return Me.emiteCnhK161Field
            End Get
            Set
                Me.emiteCnhK161Field = value
                Me.RaisePropertyChanged("emiteCnhK161")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property emiteCnhK161Specified() As Boolean
            Get
                Return Me.emiteCnhK161FieldSpecified
            End Get
            Set
                Me.emiteCnhK161FieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhK161Specified")
            End Set
        End Property

        ''' <summary>
        ''' The property has the same name as its type. In the As clause the name refers to the
        ''' type, and the element written is named after the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property enderCondutorGpnED() As enderCondutorGpnED
            Get
                Return Me.enderCondutorGpnEDField
            End Get
            Set
                Me.enderCondutorGpnEDField = value
                Me.RaisePropertyChanged("enderCondutorGpnED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property formRenachK161() As String
            Get
                Return Me.formRenachK161Field
            End Get
            Set
                Me.formRenachK161Field = value
                Me.RaisePropertyChanged("formRenachK161")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property identidade() As String
            Get
                Return Me.identidadeField
            End Get
            Set
                Me.identidadeField = value
                Me.RaisePropertyChanged("identidade")
            End Set
        End Property

        ''' <summary>
        ''' Setting indRecolhe does not touch indRecolheSpecified. A value assigned without the flag
        ''' is kept in memory but never reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property indRecolhe() As SByte
            Get
                Return Me.indRecolheField
            End Get
            Set
                Me.indRecolheField = value
                Me.RaisePropertyChanged("indRecolhe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indRecolheSpecified() As Boolean
            Get
                Return Me.indRecolheFieldSpecified
            End Get
            Set
                Me.indRecolheFieldSpecified = value
                Me.RaisePropertyChanged("indRecolheSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This and pai are plain strings without flags, governed only by Nothing versus
        ''' non-Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property mae() As String
            Get
                Return Me.maeField
            End Get
            Set
                Me.maeField = value
                Me.RaisePropertyChanged("mae")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property morto() As SByte
            Get
                Return Me.mortoField
            End Get
            Set
                Me.mortoField = value
                Me.RaisePropertyChanged("morto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property mortoSpecified() As Boolean
            Get
                Return Me.mortoFieldSpecified
            End Get
            Set
                Me.mortoFieldSpecified = value
                Me.RaisePropertyChanged("mortoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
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
        ''' Long with flag, like nroProtocoloGpd below. Both carry 64-bit numbers, and input text
        ''' that overflows Long fails the whole read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property nroFormCnh() As Long
            Get
                Return Me.nroFormCnhField
            End Get
            Set
                Me.nroFormCnhField = value
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroFormCnhSpecified() As Boolean
            Get
                Return Me.nroFormCnhFieldSpecified
            End Get
            Set
                Me.nroFormCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroFormCnhSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set
                Me.orgaoIdentField = value
                Me.RaisePropertyChanged("orgaoIdent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property pai() As String
            Get
                Return Me.paiField
            End Get
            Set
                Me.paiField = value
                Me.RaisePropertyChanged("pai")
            End Set
        End Property

        ''' <summary>
        ''' SByte code with flag. A received value of 0 shows up as permissaoSpecified True with
        ''' permissao 0, distinct from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property permissao() As SByte
            Get
                Return Me.permissaoField
            End Get
            Set
                Me.permissaoField = value
                Me.RaisePropertyChanged("permissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property permissaoSpecified() As Boolean
            Get
                Return Me.permissaoFieldSpecified
            End Get
            Set
                Me.permissaoFieldSpecified = value
                Me.RaisePropertyChanged("permissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This Long and the tpRegistro code later in the sequence are stored independently.
        ''' Nothing here relates one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property registro() As Long
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property samdEmissao() As Integer
            Get
                Return Me.samdEmissaoField
            End Get
            Set
                Me.samdEmissaoField = value
                Me.RaisePropertyChanged("samdEmissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdEmissaoSpecified() As Boolean
            Get
                Return Me.samdEmissaoFieldSpecified
            End Get
            Set
                Me.samdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("samdEmissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer with flag, with the same rules as samdEmissao: the element appears only when
        ''' samdNascSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)> _
        Public Property samdNasc() As Integer
            Get
                Return Me.samdNascField
            End Get
            Set
                Me.samdNascField = value
                Me.RaisePropertyChanged("samdNasc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdNascSpecified() As Boolean
            Get
                Return Me.samdNascFieldSpecified
            End Get
            Set
                Me.samdNascFieldSpecified = value
                Me.RaisePropertyChanged("samdNascSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last of the three Integer members. Its Order of 29 places it right after samdNasc in the
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)> _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' SByte code with flag. The serializer writes whatever number is stored, and no set of
        ''' allowed values is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)> _
        Public Property sexo() As SByte
            Get
                Return Me.sexoField
            End Get
            Set
                Me.sexoField = value
                Me.RaisePropertyChanged("sexo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property sexoSpecified() As Boolean
            Get
                Return Me.sexoFieldSpecified
            End Get
            Set
                Me.sexoFieldSpecified = value
                Me.RaisePropertyChanged("sexoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This string sits between the sexo and situacaoK161 elements in the output. Its position
        ''' follows from Order 31, not from the order of declarations.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
        Public Property situacaoCnh() As String
            Get
                Return Me.situacaoCnhField
            End Get
            Set
                Me.situacaoCnhField = value
                Me.RaisePropertyChanged("situacaoCnh")
            End Set
        End Property

        ''' <summary>
        ''' An SByte code distinct from the situacaoCnh string above. The two are set and serialized
        ''' separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
        Public Property situacaoK161() As SByte
            Get
                Return Me.situacaoK161Field
            End Get
            Set
                Me.situacaoK161Field = value
                Me.RaisePropertyChanged("situacaoK161")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property situacaoK161Specified() As Boolean
            Get
                Return Me.situacaoK161FieldSpecified
            End Get
            Set
                Me.situacaoK161FieldSpecified = value
                Me.RaisePropertyChanged("situacaoK161Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)> _
        Public Property solEmissaoK161() As SByte
            Get
                Return Me.solEmissaoK161Field
            End Get
            Set
                Me.solEmissaoK161Field = value
                Me.RaisePropertyChanged("solEmissaoK161")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property solEmissaoK161Specified() As Boolean
            Get
                Return Me.solEmissaoK161FieldSpecified
            End Get
            Set
                Me.solEmissaoK161FieldSpecified = value
                Me.RaisePropertyChanged("solEmissaoK161Specified")
            End Set
        End Property

        ''' <summary>
        ''' The tipoConsultaSpecified flag has to be True for the enum to be written. With the flag
        ''' False, no element appears, whatever enum value is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)> _
        Public Property tipoConsulta() As tipoPesquisaIndividuoEnum
            Get
                Return Me.tipoConsultaField
            End Get
            Set
                Me.tipoConsultaField = value
                Me.RaisePropertyChanged("tipoConsulta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tipoConsultaSpecified() As Boolean
            Get
                Return Me.tipoConsultaFieldSpecified
            End Get
            Set
                Me.tipoConsultaFieldSpecified = value
                Me.RaisePropertyChanged("tipoConsultaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The numeric code is flagged, but descTpDocto is a separate string with no flag. Either
        ''' can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)> _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)> _
        Public Property tpRegistro() As SByte
            Get
                Return Me.tpRegistroField
            End Get
            Set
                Me.tpRegistroField = value
                Me.RaisePropertyChanged("tpRegistro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpRegistroSpecified() As Boolean
            Get
                Return Me.tpRegistroFieldSpecified
            End Get
            Set
                Me.tpRegistroFieldSpecified = value
                Me.RaisePropertyChanged("tpRegistroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This string and ufIdent below are written whenever they are not Nothing, in Order 37
        ''' then 38.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)> _
        Public Property ufDominio() As String
            Get
                Return Me.ufDominioField
            End Get
            Set
                Me.ufDominioField = value
                Me.RaisePropertyChanged("ufDominio")
            End Set
        End Property

        ''' <summary>
        ''' Carries the highest Order. A member added after it would take 39 to keep the sequence
        ''' contiguous.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)> _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set
                Me.ufIdentField = value
                Me.RaisePropertyChanged("ufIdent")
            End Set
        End Property

        ''' <summary>
        ''' Satisfies INotifyPropertyChanged, so data-binding frameworks that watch that interface
        ''' refresh on each setter call. XmlSerializer builds the instance and calls the setters
        ''' before anyone can attach a handler, so reading from XML normally raises events that no
        ''' one receives.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can raise notifications too. The name passed must match a
        ''' public property exactly, or bound listeners will not link the event to the right member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise handlers run
            ' synchronously on the calling thread before the setter returns, so a slow handler
            ' slows every assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
