' Defines two XML data records, condutorGpnED and enderCondutorGpnED, and the parent record holds
' one nested address record in one of its properties. XmlSerializer drives both. Each public
' property maps to an unqualified child element, and its Order value fixes where that element
' sits. Each value-type element that may be absent is paired with a Boolean ...Specified flag: the
' flag decides whether the element is written, and it records whether the element was read.
' Setters only store the value and raise PropertyChanged with the property's name, so a caller
' must set the matching flag itself before serialising. The two classes share no state, and each
' carries its own codIndiv and dadosSessao, which nothing keeps equal.
Namespace GpnOficioWS

    ''' <summary>
    ''' Serializable also allows runtime serialisation besides XML. DebuggerStepThrough makes the
    ''' debugger step over these accessors. DesignerCategory("code") keeps the file out of a visual
    ''' designer. XmlType sets the XML namespace the serializer uses for this type, so changing it
    ''' changes the qualified type name that the other side must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class condutorGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' As an Integer this can never be Nothing, so the flag in the next field, not the value,
        ''' tells whether the element exists. After reading XML that lacks the element, the field is
        ''' 0 and the flag is False.
        ''' </summary>
        Private anoAutorizK253Field As Integer

        ''' <summary>
        ''' Stays False until it is set explicitly or until deserialisation finds an anoAutorizK253
        ''' element. While it is False, XmlSerializer skips writing anoAutorizK253 entirely.
        ''' </summary>
        Private anoAutorizK253FieldSpecified As Boolean

        ''' <summary>
        ''' String elements carry no flag. A value of Nothing is left out of the output, and an
        ''' absent element leaves the field Nothing after reading.
        ''' </summary>
        Private categoriaField As String

        Private codAutorizK253Field As Integer

        Private codAutorizK253FieldSpecified As Boolean

        Private codIndivField As Long

        Private codIndivFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds only -128 to 127. An incoming codSituacao element outside that range makes
        ''' XmlSerializer fail the whole read instead of clamping the value.
        ''' </summary>
        Private codSituacaoField As SByte

        Private codSituacaoFieldSpecified As Boolean

        Private codTipoConsultaField As Integer

        Private codTipoConsultaFieldSpecified As Boolean

        Private combinacaoCategoriasField As String

        ''' <summary>
        ''' This field and consultaSituacaoCNHField have no Specified partner, so both are written
        ''' on every send. Leaving them untouched sends false rather than omitting the element.
        ''' </summary>
        Private consultaEnderecoField As Boolean

        Private consultaSituacaoCNHField As Boolean

        ''' <summary>
        ''' As a Long, cpf loses any leading zeros: text such as 00123 reads back as 123. Producing
        ''' a fixed-width form is left to whoever displays or compares it.
        ''' </summary>
        Private cpfField As Long

        Private cpfFieldSpecified As Boolean

        ''' <summary>
        ''' A reference to a sessionED; leaving it Nothing omits the element. enderCondutorGpnED has
        ''' its own separate dadosSessao field.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descTpDoctoField As String

        Private emiteCnhK161Field As SByte

        Private emiteCnhK161FieldSpecified As Boolean

        ''' <summary>
        ''' Written as a child element named enderCondutorGpnED that holds that class's own ordered
        ''' elements. It is omitted when Nothing.
        ''' </summary>
        Private enderCondutorGpnEDField As enderCondutorGpnED

        Private formRenachK161Field As String

        Private identidadeField As String

        Private indRecolheField As SByte

        Private indRecolheFieldSpecified As Boolean

        Private maeField As String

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
        ''' XmlSerializer writes an enum by its member name. An incoming text that matches no member
        ''' of tipoPesquisaIndividuoEnum fails the read.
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
        ''' The Order values 0 to 38 fix the element sequence written for this class. Once any
        ''' member uses Order, every serialised member must have one, so a new property without an
        ''' Order makes the serializer throw when it builds its mapping. Unqualified Form writes the
        ''' element with no namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoAutorizK253() As Integer
            Get
                ' Returns the stored number even when anoAutorizK253Specified is False, so a
                ' reader should check the flag before treating 0 as real data.
                Return Me.anoAutorizK253Field
            End Get
            Set(ByVal value As Integer)
                ' The assignment does not touch anoAutorizK253Specified. Setting 7 here while the
                ' flag stays False sends no element at all.
                Me.anoAutorizK253Field = value
                ' Fires on every assignment, even when the new value equals the old one, so
                ' listeners can see repeated notifications for an unchanged value.
                Me.RaisePropertyChanged("anoAutorizK253")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the
        ''' name anoAutorizK253 followed by Specified, so renaming either property breaks the
        ''' pairing without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoAutorizK253Specified() As Boolean
            Get
                Return Me.anoAutorizK253FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.anoAutorizK253FieldSpecified = value
                ' The string must match the property name exactly. Listeners that react by name
                ' stop seeing this flag if only one of the two is renamed.
                Me.RaisePropertyChanged("anoAutorizK253Specified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places categoria right after anoAutorizK253. The numbers, not where the property
        ''' is declared, decide the written sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property categoria() As String
            Get
                Return Me.categoriaField
            End Get
            Set(ByVal value As String)
                Me.categoriaField = value
                Me.RaisePropertyChanged("categoria")
            End Set
        End Property

        ''' <summary>
        ''' Uses the same Integer-plus-flag scheme: it reads as 0 with the flag False when the
        ''' element is absent, and it is written only when the flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codAutorizK253() As Integer
            Get
                Return Me.codAutorizK253Field
            End Get
            Set(ByVal value As Integer)
                Me.codAutorizK253Field = value
                Me.RaisePropertyChanged("codAutorizK253")
            End Set
        End Property

        ''' <summary>
        ''' Deserialisation sets this to True whenever a codAutorizK253 element is present, even one
        ''' holding 0. That is how a 0 that is data is told apart from a 0 that means absence.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codAutorizK253Specified() As Boolean
            Get
                Return Me.codAutorizK253FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codAutorizK253FieldSpecified = value
                Me.RaisePropertyChanged("codAutorizK253Specified")
            End Set
        End Property

        ''' <summary>
        ''' codIndiv also exists on enderCondutorGpnED, as a separate field. Nothing here copies one
        ''' to the other, so a caller that needs them to match must set both, along with both flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set(ByVal value As Long)
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The setter does no validation. Zero and negative numbers are stored and, once the flag
        ''' is True, sent exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Like the other SByte properties, this accepts only values the SByte type can hold. A
        ''' caller converting from Integer with CSByte gets an OverflowException for values above
        ''' 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codSituacao() As SByte
            Get
                Return Me.codSituacaoField
            End Get
            Set(ByVal value As SByte)
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True alongside codSituacao, or the element is dropped on write.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer kept apart from tipoConsulta at Order 34, which uses
        ''' tipoPesquisaIndividuoEnum. Each has its own flag, so either, both or neither may be
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codTipoConsulta() As Integer
            Get
                Return Me.codTipoConsultaField
            End Get
            Set(ByVal value As Integer)
                Me.codTipoConsultaField = value
                Me.RaisePropertyChanged("codTipoConsulta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoConsultaSpecified() As Boolean
            Get
                Return Me.codTipoConsultaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTipoConsultaFieldSpecified = value
                Me.RaisePropertyChanged("codTipoConsultaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An empty string and Nothing differ here: an empty string writes an empty element, while
        ''' Nothing writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property combinacaoCategorias() As String
            Get
                Return Me.combinacaoCategoriasField
            End Get
            Set(ByVal value As String)
                Me.combinacaoCategoriasField = value
                Me.RaisePropertyChanged("combinacaoCategorias")
            End Set
        End Property

        ''' <summary>
        ''' With no Specified flag, the element is emitted as true or false on every send. If it is
        ''' absent on read, the field keeps its default of False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property consultaEndereco() As Boolean
            Get
                Return Me.consultaEnderecoField
            End Get
            Set(ByVal value As Boolean)
                Me.consultaEnderecoField = value
                Me.RaisePropertyChanged("consultaEndereco")
            End Set
        End Property

        ''' <summary>
        ''' Unrelated in code to the string situacaoCnh at Order 31. Setting one does not change the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property consultaSituacaoCNH() As Boolean
            Get
                Return Me.consultaSituacaoCNHField
            End Get
            Set(ByVal value As Boolean)
                Me.consultaSituacaoCNHField = value
                Me.RaisePropertyChanged("consultaSituacaoCNH")
            End Set
        End Property

        ''' <summary>
        ''' To send cpf, assign both the value and the flag. Setting cpf = 12345678901 alone sends
        ''' nothing, and setting only cpfSpecified = True sends 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set(ByVal value As Long)
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 11 places this session element between cpf and descTpDocto, not at the start of
        ''' the record. Moving it requires renumbering the Orders around it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        ''' A plain string with no link in code to tpDocto at Order 35. The two are filled and sent
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property descTpDocto() As String
            Get
                Return Me.descTpDoctoField
            End Get
            Set(ByVal value As String)
                Me.descTpDoctoField = value
                Me.RaisePropertyChanged("descTpDocto")
            End Set
        End Property

        ''' <summary>
        ''' Uses the SByte-plus-flag scheme. The value reaches the XML only while
        ''' emiteCnhK161Specified is True, and a read of a number above 127 fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property emiteCnhK161() As SByte
            Get
                Return Me.emiteCnhK161Field
            End Get
            Set(ByVal value As SByte)
                Me.emiteCnhK161Field = value
                Me.RaisePropertyChanged("emiteCnhK161")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emiteCnhK161Specified() As Boolean
            Get
                Return Me.emiteCnhK161FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.emiteCnhK161FieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhK161Specified")
            End Set
        End Property

        ''' <summary>
        ''' Replacing the nested object raises PropertyChanged here. Edits made inside the existing
        ''' address object raise events only on that object, so a listener on this record does not
        ''' see them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property enderCondutorGpnED() As enderCondutorGpnED
            Get
                Return Me.enderCondutorGpnEDField
            End Get
            Set(ByVal value As enderCondutorGpnED)
                Me.enderCondutorGpnEDField = value
                Me.RaisePropertyChanged("enderCondutorGpnED")
            End Set
        End Property

        ''' <summary>
        ''' A string, so its text, including any leading zeros, goes out unchanged, unlike the Long
        ''' members of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property formRenachK161() As String
            Get
                Return Me.formRenachK161Field
            End Get
            Set(ByVal value As String)
                Me.formRenachK161Field = value
                Me.RaisePropertyChanged("formRenachK161")
            End Set
        End Property

        ''' <summary>
        ''' identidade, orgaoIdent and ufIdent are independent strings at Orders 16, 23 and 38.
        ''' Nothing checks that they are filled together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property identidade() As String
            Get
                Return Me.identidadeField
            End Get
            Set(ByVal value As String)
                Me.identidadeField = value
                Me.RaisePropertyChanged("identidade")
            End Set
        End Property

        ''' <summary>
        ''' An SByte with its own flag. A 0 read back with indRecolheSpecified False means the
        ''' element was missing, not that it carried 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property indRecolhe() As SByte
            Get
                Return Me.indRecolheField
            End Get
            Set(ByVal value As SByte)
                Me.indRecolheField = value
                Me.RaisePropertyChanged("indRecolhe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRecolheSpecified() As Boolean
            Get
                Return Me.indRecolheFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indRecolheFieldSpecified = value
                Me.RaisePropertyChanged("indRecolheSpecified")
            End Set
        End Property

        ''' <summary>
        ''' mae at Order 18 and pai at Order 24 have other elements between them. Placement follows
        ''' these numbers, so swapping them changes the XML sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property mae() As String
            Get
                Return Me.maeField
            End Get
            Set(ByVal value As String)
                Me.maeField = value
                Me.RaisePropertyChanged("mae")
            End Set
        End Property

        ''' <summary>
        ''' Held as SByte with a flag. The value is sent only while mortoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property morto() As SByte
            Get
                Return Me.mortoField
            End Get
            Set(ByVal value As SByte)
                Me.mortoField = value
                Me.RaisePropertyChanged("morto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mortoSpecified() As Boolean
            Get
                Return Me.mortoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.mortoFieldSpecified = value
                Me.RaisePropertyChanged("mortoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nome has no flag. Leaving it Nothing omits the element, and that is also its state after
        ''' reading XML that lacks it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set(ByVal value As String)
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        ''' <summary>
        ''' A Long with a flag. The default 0 is sent only if a caller sets nroFormCnhSpecified
        ''' without assigning a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroFormCnh() As Long
            Get
                Return Me.nroFormCnhField
            End Get
            Set(ByVal value As Long)
                Me.nroFormCnhField = value
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFormCnhSpecified() As Boolean
            Get
                Return Me.nroFormCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroFormCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroFormCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Long-plus-flag scheme as nroFormCnh, with its own independent flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set(ByVal value As Long)
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set(ByVal value As String)
                Me.orgaoIdentField = value
                Me.RaisePropertyChanged("orgaoIdent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property pai() As String
            Get
                Return Me.paiField
            End Get
            Set(ByVal value As String)
                Me.paiField = value
                Me.RaisePropertyChanged("pai")
            End Set
        End Property

        ''' <summary>
        ''' The SByte range limit applies to both directions: the setter cannot take a larger value,
        ''' and the reader rejects one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property permissao() As SByte
            Get
                Return Me.permissaoField
            End Get
            Set(ByVal value As SByte)
                Me.permissaoField = value
                Me.RaisePropertyChanged("permissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property permissaoSpecified() As Boolean
            Get
                Return Me.permissaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.permissaoFieldSpecified = value
                Me.RaisePropertyChanged("permissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' registro is a Long with its own flag. tpRegistro at Order 36 is a separate SByte, and
        ''' nothing ties the two together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property registro() As Long
            Get
                Return Me.registroField
            End Get
            Set(ByVal value As Long)
                Me.registroField = value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' samdEmissao, samdNasc and samdValid are plain Integers, not XML date types. They are
        ''' written as digits, so any conversion or comparison happens outside this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property samdEmissao() As Integer
            Get
                Return Me.samdEmissaoField
            End Get
            Set(ByVal value As Integer)
                Me.samdEmissaoField = value
                Me.RaisePropertyChanged("samdEmissao")
            End Set
        End Property

        ''' <summary>
        ''' Each of the three Integer values needs its own flag set; setting samdEmissaoSpecified
        ''' does not enable samdNasc or samdValid.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEmissaoSpecified() As Boolean
            Get
                Return Me.samdEmissaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("samdEmissaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property samdNasc() As Integer
            Get
                Return Me.samdNascField
            End Get
            Set(ByVal value As Integer)
                Me.samdNascField = value
                Me.RaisePropertyChanged("samdNasc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdNascSpecified() As Boolean
            Get
                Return Me.samdNascFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdNascFieldSpecified = value
                Me.RaisePropertyChanged("samdNascSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set(ByVal value As Integer)
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Stored as SByte with a flag. Only the number travels, and its meaning is left to the
        ''' code that reads it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property sexo() As SByte
            Get
                Return Me.sexoField
            End Get
            Set(ByVal value As SByte)
                Me.sexoField = value
                Me.RaisePropertyChanged("sexo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sexoSpecified() As Boolean
            Get
                Return Me.sexoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sexoFieldSpecified = value
                Me.RaisePropertyChanged("sexoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A string, so Nothing omits the element and an empty string sends an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property situacaoCnh() As String
            Get
                Return Me.situacaoCnhField
            End Get
            Set(ByVal value As String)
                Me.situacaoCnhField = value
                Me.RaisePropertyChanged("situacaoCnh")
            End Set
        End Property

        ''' <summary>
        ''' situacaoK161 and solEmissaoK161 are consecutive SByte elements at Orders 32 and 33, each
        ''' with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property situacaoK161() As SByte
            Get
                Return Me.situacaoK161Field
            End Get
            Set(ByVal value As SByte)
                Me.situacaoK161Field = value
                Me.RaisePropertyChanged("situacaoK161")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoK161Specified() As Boolean
            Get
                Return Me.situacaoK161FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.situacaoK161FieldSpecified = value
                Me.RaisePropertyChanged("situacaoK161Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property solEmissaoK161() As SByte
            Get
                Return Me.solEmissaoK161Field
            End Get
            Set(ByVal value As SByte)
                Me.solEmissaoK161Field = value
                Me.RaisePropertyChanged("solEmissaoK161")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property solEmissaoK161Specified() As Boolean
            Get
                Return Me.solEmissaoK161FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.solEmissaoK161FieldSpecified = value
                Me.RaisePropertyChanged("solEmissaoK161Specified")
            End Set
        End Property

        ''' <summary>
        ''' A default-initialised enum field holds its zero value. That value is sent only once
        ''' tipoConsultaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property tipoConsulta() As tipoPesquisaIndividuoEnum
            Get
                Return Me.tipoConsultaField
            End Get
            Set(ByVal value As tipoPesquisaIndividuoEnum)
                Me.tipoConsultaField = value
                Me.RaisePropertyChanged("tipoConsulta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoConsultaSpecified() As Boolean
            Get
                Return Me.tipoConsultaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tipoConsultaFieldSpecified = value
                Me.RaisePropertyChanged("tipoConsultaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An SByte with a flag, sent only while tpDoctoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set(ByVal value As SByte)
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property tpRegistro() As SByte
            Get
                Return Me.tpRegistroField
            End Get
            Set(ByVal value As SByte)
                Me.tpRegistroField = value
                Me.RaisePropertyChanged("tpRegistro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRegistroSpecified() As Boolean
            Get
                Return Me.tpRegistroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpRegistroFieldSpecified = value
                Me.RaisePropertyChanged("tpRegistroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' ufDominio and ufIdent close the sequence at Orders 37 and 38, both as flagless strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property ufDominio() As String
            Get
                Return Me.ufDominioField
            End Get
            Set(ByVal value As String)
                Me.ufDominioField = value
                Me.RaisePropertyChanged("ufDominio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set(ByVal value As String)
                Me.ufIdentField = value
                Me.RaisePropertyChanged("ufIdent")
            End Set
        End Property

        ''' <summary>
        ''' Implements ties this event to INotifyPropertyChanged, so code holding only the interface
        ''' receives the same notifications the setters raise.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes can reuse it. It passes the name straight through
        ''' without checking that it matches a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters call this
            ' unconditionally. Handlers run synchronously inside the setter, so an exception
            ' thrown by one escapes from the property assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Follows the same scheme as condutorGpnED, with Orders 0 to 12 and unqualified elements.
    ''' Specified flags exist only for its three value-type members: codIndiv,
    ''' enderPostalCodGddOrigem and rowNum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class enderCondutorGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Separate from condutorGpnED.codIndiv. When this record travels inside the parent, both
        ''' values are written, each under its own flag.
        ''' </summary>
        Private codIndivField As Long

        Private codIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing omits this element. It is independent of the parent's dadosSessao, so both must
        ''' be set if both are to be sent.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' enderHAB and enderHabCep differ in capitalisation. XML element names are case-sensitive,
        ''' so each property must keep its exact spelling for the other side to match it.
        ''' </summary>
        Private enderHABField As String

        ''' <summary>
        ''' Held as a string, so leading zeros and punctuation survive unchanged.
        ''' </summary>
        Private enderHabCepField As String

        Private enderHabMunicipioField As String

        Private enderHabUfField As String

        Private enderPostalField As String

        Private enderPostalCepField As String

        ''' <summary>
        ''' The only SByte here. An incoming value outside -128 to 127 fails the read of the whole
        ''' address, and with it the parent record that contains it.
        ''' </summary>
        Private enderPostalCodGddOrigemField As SByte

        Private enderPostalCodGddOrigemFieldSpecified As Boolean

        Private enderPostalMunicipioField As String

        ''' <summary>
        ''' A plain string at Order 10. It has no flag, so only Nothing keeps it out of the output.
        ''' </summary>
        Private enderPostalPlacaVeiculoField As String

        Private enderPostalUfField As String

        ''' <summary>
        ''' rowNum is an ordinary element at Order 12, the last in the sequence. Nothing in this
        ''' class assigns it, so its value is whatever the caller or the incoming XML provides.
        ''' </summary>
        Private rowNumField As Integer

        Private rowNumFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 puts codIndiv first in the address element. The Order rule of the parent class
        ''' applies here too: a new serialised property needs its own number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set(ByVal value As Long)
                ' Storing a value leaves codIndivSpecified unchanged, so the element still goes
                ' out only if that flag is True.
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 puts the session element second here, unlike its middle position in the parent
        ''' record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' The habitation fields at Orders 2 to 5 and the postal fields at Orders 6 to 11 are
        ''' filled independently. Nothing copies one address into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property enderHAB() As String
            Get
                Return Me.enderHABField
            End Get
            Set(ByVal value As String)
                Me.enderHABField = value
                Me.RaisePropertyChanged("enderHAB")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property enderHabCep() As String
            Get
                Return Me.enderHabCepField
            End Get
            Set(ByVal value As String)
                Me.enderHabCepField = value
                Me.RaisePropertyChanged("enderHabCep")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property enderHabMunicipio() As String
            Get
                Return Me.enderHabMunicipioField
            End Get
            Set(ByVal value As String)
                Me.enderHabMunicipioField = value
                Me.RaisePropertyChanged("enderHabMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property enderHabUf() As String
            Get
                Return Me.enderHabUfField
            End Get
            Set(ByVal value As String)
                Me.enderHabUfField = value
                Me.RaisePropertyChanged("enderHabUf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property enderPostal() As String
            Get
                Return Me.enderPostalField
            End Get
            Set(ByVal value As String)
                Me.enderPostalField = value
                Me.RaisePropertyChanged("enderPostal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property enderPostalCep() As String
            Get
                Return Me.enderPostalCepField
            End Get
            Set(ByVal value As String)
                Me.enderPostalCepField = value
                Me.RaisePropertyChanged("enderPostalCep")
            End Set
        End Property

        ''' <summary>
        ''' When only the postal string fields are set, this value is still omitted until
        ''' enderPostalCodGddOrigemSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property enderPostalCodGddOrigem() As SByte
            Get
                Return Me.enderPostalCodGddOrigemField
            End Get
            Set(ByVal value As SByte)
                Me.enderPostalCodGddOrigemField = value
                Me.RaisePropertyChanged("enderPostalCodGddOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property enderPostalCodGddOrigemSpecified() As Boolean
            Get
                Return Me.enderPostalCodGddOrigemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.enderPostalCodGddOrigemFieldSpecified = value
                Me.RaisePropertyChanged("enderPostalCodGddOrigemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property enderPostalMunicipio() As String
            Get
                Return Me.enderPostalMunicipioField
            End Get
            Set(ByVal value As String)
                Me.enderPostalMunicipioField = value
                Me.RaisePropertyChanged("enderPostalMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property enderPostalPlacaVeiculo() As String
            Get
                Return Me.enderPostalPlacaVeiculoField
            End Get
            Set(ByVal value As String)
                Me.enderPostalPlacaVeiculoField = value
                Me.RaisePropertyChanged("enderPostalPlacaVeiculo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property enderPostalUf() As String
            Get
                Return Me.enderPostalUfField
            End Get
            Set(ByVal value As String)
                Me.enderPostalUfField = value
                Me.RaisePropertyChanged("enderPostalUf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set(ByVal value As Integer)
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property

        ''' <summary>
        ''' Deserialisation sets this to True only when a rowNum element is present. A record built
        ''' in code keeps it False, and so sends no rowNum, until a caller sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event. A handler attached to a condutorGpnED instance must
        ''' also subscribe here to hear about address changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Like the parent's helper, this trusts the caller's name string. A misspelt name still
        ''' raises the event, but listeners filtering by name ignore it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is the address object itself, so one handler can serve several
            ' addresses and still tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
