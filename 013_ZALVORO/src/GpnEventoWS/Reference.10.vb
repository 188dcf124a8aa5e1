' Defines two XML-serializable data classes that carry a record and its nested address record
' between .NET objects and XML. Each serialized member is a plain field behind a property whose
' setter stores the value and then raises PropertyChanged, so bound views see every assignment.
' The first class holds the second in one property, so the nested record is written and read as a
' child element in the same pass. Value-type members come paired with an XmlIgnore'd Boolean flag
' that XmlSerializer reads to decide whether the element is written at all, and sets when the
' element is read, so callers must set both the value and its flag for the value to go out.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEventoWS
    
    ''' <summary>
    ''' The XmlType attribute puts this type in a fixed XML namespace; DebuggerStepThrough makes the
    ''' debugger step over these accessors, and Serializable lets the fields be captured by runtime
    ''' serialization as well as XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class condutorGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the first serialized element; like every value-type backing field
        ''' here, it starts at 0 and stays 0 when the element is absent from incoming XML.
        ''' </summary>
        Private anoAutorizK253Field As Integer
        
        ''' <summary>
        ''' Paired flag for anoAutorizK253Field: XmlSerializer writes the element only while this is
        ''' True, and sets it True on reading when the element is present, so False after reading
        ''' means the element was absent rather than 0.
        ''' </summary>
        Private anoAutorizK253FieldSpecified As Boolean
        
        Private categoriaField As String
        
        Private codAutorizK253Field As Integer
        
        Private codAutorizK253FieldSpecified As Boolean
        
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to the XML byte type, so incoming text outside -128 to 127 makes
        ''' deserialization fail with an exception instead of truncating.
        ''' </summary>
        Private codSituacaoField As SByte
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private codTipoConsultaField As Integer
        
        Private codTipoConsultaFieldSpecified As Boolean
        
        Private combinacaoCategoriasField As String
        
        ''' <summary>
        ''' Unlike the other value-type fields, this Boolean and consultaSituacaoCNHField have no
        ''' Specified flag, so their elements are always written, as false when never set.
        ''' </summary>
        Private consultaEnderecoField As Boolean
        
        Private consultaSituacaoCNHField As Boolean
        
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this one have no Specified flag; when the reference is
        ''' Nothing, XmlSerializer leaves the element out, and when present it is written as a
        ''' nested element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descTpDoctoField As String
        
        Private emiteCnhK161Field As SByte
        
        Private emiteCnhK161FieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the nested address record; it is serialized in place as a child element at Order
        ''' 14, and when Nothing the element is omitted.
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
        ''' Enum-typed field: the XML carries the enum member's text form, and text not matching a
        ''' member makes deserialization fail; it also has its own Specified flag like the numeric
        ''' fields.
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
        ''' Order fixes the element sequence in the XML; once any member uses Order, XmlSerializer
        ''' requires it on every serialized member, so a new property must take an unused number,
        ''' here continuing after 38. Unqualified means the child element name carries no namespace
        ''' prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoAutorizK253() As Integer
            Get
                ' Getters return the stored field with no conversion or check, so an unset value
                ' reads as 0 even when the Specified flag is False.
                Return Me.anoAutorizK253Field
            End Get
            Set
                ' The setter stores first and notifies second, so a PropertyChanged handler that
                ' reads anoAutorizK253 sees the new value.
                Me.anoAutorizK253Field = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one; the name passed must match the property name exactly or bound listeners
                ' will not refresh.
                Me.RaisePropertyChanged("anoAutorizK253")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer still finds it by the
        ''' name pattern member plus Specified, so renaming either member breaks the pairing
        ''' silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoAutorizK253Specified() As Boolean
            Get
                Return Me.anoAutorizK253FieldSpecified
            End Get
            Set
                ' Setting a value does not set its flag: after anoAutorizK253 = 5 with the flag
                ' left False, no anoAutorizK253 element is written; after also setting this to
                ' True the output contains the element with 5.
                Me.anoAutorizK253FieldSpecified = value
                Me.RaisePropertyChanged("anoAutorizK253Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' String member without a flag: Nothing omits the element, while an empty string writes an
        ''' empty element, so the two round-trip differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property categoria() As String
            Get
                Return Me.categoriaField
            End Get
            Set
                ' Stores the reference as given; no trimming, length check or copy is made.
                Me.categoriaField = value
                Me.RaisePropertyChanged("categoria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codAutorizK253() As Integer
            Get
                Return Me.codAutorizK253Field
            End Get
            Set
                Me.codAutorizK253Field = value
                Me.RaisePropertyChanged("codAutorizK253")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Long member serialized as the XML long type; like the other numeric members, it is sent
        ''' only while codIndivSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' SByte values are written as signed decimal text, so a stored value of -1 goes out as -1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codSituacao() As SByte
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codTipoConsulta() As Integer
            Get
                Return Me.codTipoConsultaField
            End Get
            Set
                Me.codTipoConsultaField = value
                Me.RaisePropertyChanged("codTipoConsulta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoConsultaSpecified() As Boolean
            Get
                Return Me.codTipoConsultaFieldSpecified
            End Get
            Set
                Me.codTipoConsultaFieldSpecified = value
                Me.RaisePropertyChanged("codTipoConsultaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Always serialized, since there is no Specified flag; leaving it unset sends false rather
        ''' than omitting it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property consultaEndereco() As Boolean
            Get
                Return Me.consultaEnderecoField
            End Get
            Set
                Me.consultaEnderecoField = value
                Me.RaisePropertyChanged("consultaEndereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' Worked case for the value and flag pair: cpf = 12345 alone produces no cpf element;
        ''' setting cpfSpecified = True as well produces the element with text 12345; reading XML
        ''' without the element leaves cpf at 0 and cpfSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning the value and then this flag raises two separate PropertyChanged events, one
        ''' for cpf and one for cpfSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Holds a sessionED reference; it is written at Order 11 as a nested element and omitted
        ''' when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' Same pattern as the other SByte members: the element depends on emiteCnhK161Specified,
        ''' and the setter stores and then notifies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property emiteCnhK161() As SByte
            Get
                Return Me.emiteCnhK161Field
            End Get
            Set
                Me.emiteCnhK161Field = value
                Me.RaisePropertyChanged("emiteCnhK161")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Assigning a new nested record raises PropertyChanged for this property only; later
        ''' changes inside the nested object raise that object's own event, not this class's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property enderCondutorGpnED() As enderCondutorGpnED
            Get
                Return Me.enderCondutorGpnEDField
            End Get
            Set
                Me.enderCondutorGpnEDField = value
                Me.RaisePropertyChanged("enderCondutorGpnED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property formRenachK161() As String
            Get
                Return Me.formRenachK161Field
            End Get
            Set
                Me.formRenachK161Field = value
                Me.RaisePropertyChanged("formRenachK161")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings pass through unchanged in both directions; no format is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' SByte member with a flag; reading XML that has the element sets indRecolheSpecified to
        ''' True as well as storing the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property indRecolhe() As SByte
            Get
                Return Me.indRecolheField
            End Get
            Set
                Me.indRecolheField = value
                Me.RaisePropertyChanged("indRecolhe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRecolheSpecified() As Boolean
            Get
                Return Me.indRecolheFieldSpecified
            End Get
            Set
                Me.indRecolheFieldSpecified = value
                Me.RaisePropertyChanged("indRecolheSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property mae() As String
            Get
                Return Me.maeField
            End Get
            Set
                Me.maeField = value
                Me.RaisePropertyChanged("mae")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte member with a flag: an incoming morto element with text 1 sets morto to 1 and
        ''' mortoSpecified to True, while an absent element leaves both at their defaults 0 and
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property morto() As SByte
            Get
                Return Me.mortoField
            End Get
            Set
                Me.mortoField = value
                Me.RaisePropertyChanged("morto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mortoSpecified() As Boolean
            Get
                Return Me.mortoFieldSpecified
            End Get
            Set
                Me.mortoFieldSpecified = value
                Me.RaisePropertyChanged("mortoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        ''' Long member; numbers beyond the 64-bit range in incoming XML make deserialization fail
        ''' with an exception.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroFormCnh() As Long
            Get
                Return Me.nroFormCnhField
            End Get
            Set
                Me.nroFormCnhField = value
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFormCnhSpecified() As Boolean
            Get
                Return Me.nroFormCnhFieldSpecified
            End Get
            Set
                Me.nroFormCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroFormCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set
                Me.orgaoIdentField = value
                Me.RaisePropertyChanged("orgaoIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property pai() As String
            Get
                Return Me.paiField
            End Get
            Set
                Me.paiField = value
                Me.RaisePropertyChanged("pai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property permissao() As SByte
            Get
                Return Me.permissaoField
            End Get
            Set
                Me.permissaoField = value
                Me.RaisePropertyChanged("permissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Long member paired with registroSpecified, following the same write-only-when-flagged
        ''' rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property registro() As Long
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer members prefixed samd are kept as 32-bit Integer values; no interpretation or
        ''' range check is made here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property samdEmissao() As Integer
            Get
                Return Me.samdEmissaoField
            End Get
            Set
                Me.samdEmissaoField = value
                Me.RaisePropertyChanged("samdEmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEmissaoSpecified() As Boolean
            Get
                Return Me.samdEmissaoFieldSpecified
            End Get
            Set
                Me.samdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("samdEmissaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property samdNasc() As Integer
            Get
                Return Me.samdNascField
            End Get
            Set
                Me.samdNascField = value
                Me.RaisePropertyChanged("samdNasc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdNascSpecified() As Boolean
            Get
                Return Me.samdNascFieldSpecified
            End Get
            Set
                Me.samdNascFieldSpecified = value
                Me.RaisePropertyChanged("samdNascSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' SByte member; the stored number is passed through as is, with its meaning left to the
        ''' callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property sexo() As SByte
            Get
                Return Me.sexoField
            End Get
            Set
                Me.sexoField = value
                Me.RaisePropertyChanged("sexo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' String member with no flag, unlike situacaoK161 next to it, so its absence is signalled
        ''' by Nothing rather than by a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property situacaoCnh() As String
            Get
                Return Me.situacaoCnhField
            End Get
            Set
                Me.situacaoCnhField = value
                Me.RaisePropertyChanged("situacaoCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property situacaoK161() As SByte
            Get
                Return Me.situacaoK161Field
            End Get
            Set
                Me.situacaoK161Field = value
                Me.RaisePropertyChanged("situacaoK161")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoK161Specified() As Boolean
            Get
                Return Me.situacaoK161FieldSpecified
            End Get
            Set
                Me.situacaoK161FieldSpecified = value
                Me.RaisePropertyChanged("situacaoK161Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property solEmissaoK161() As SByte
            Get
                Return Me.solEmissaoK161Field
            End Get
            Set
                Me.solEmissaoK161Field = value
                Me.RaisePropertyChanged("solEmissaoK161")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' The enum is written by its member name, so renaming an enum member changes the XML and
        ''' breaks exchange with data in the old form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property tipoConsulta() As tipoPesquisaIndividuoEnum
            Get
                Return Me.tipoConsultaField
            End Get
            Set
                Me.tipoConsultaField = value
                Me.RaisePropertyChanged("tipoConsulta")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set, the enum element is not written and its default member is not
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoConsultaSpecified() As Boolean
            Get
                Return Me.tipoConsultaFieldSpecified
            End Get
            Set
                Me.tipoConsultaFieldSpecified = value
                Me.RaisePropertyChanged("tipoConsultaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property tpRegistro() As SByte
            Get
                Return Me.tpRegistroField
            End Get
            Set
                Me.tpRegistroField = value
                Me.RaisePropertyChanged("tpRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' String member at Order 37; Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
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
        ''' Last serialized member at Order 38; a new member added after it would take the next
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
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
        ''' Single notification event for this class; every property setter, Specified flags
        ''' included, raises it with its own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters; Protected, so a derived class can raise notifications for its own
        ''' additions.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this instance; RaiseEvent does nothing when no handler is attached, so
            ' setters need no null check.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries address data; it appears either as its own element or nested inside condutorGpnED
    ''' through its enderCondutorGpnED property, and uses the same attributes and notification
    ''' pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class enderCondutorGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long identifier field starting at 0; it is written only while codIndivFieldSpecified is
        ''' True.
        ''' </summary>
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Its own sessionED reference, separate from the one on the parent record; nothing here
        ''' keeps the two in step.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private enderHABField As String
        
        Private enderHabCepField As String
        
        Private enderHabMunicipioField As String
        
        Private enderHabUfField As String
        
        Private enderPostalField As String
        
        Private enderPostalCepField As String
        
        ''' <summary>
        ''' The only SByte field in this class, paired with the flag below; values outside -128 to
        ''' 127 cannot be stored.
        ''' </summary>
        Private enderPostalCodGddOrigemField As SByte
        
        Private enderPostalCodGddOrigemFieldSpecified As Boolean
        
        Private enderPostalMunicipioField As String
        
        Private enderPostalPlacaVeiculoField As String
        
        Private enderPostalUfField As String
        
        ''' <summary>
        ''' Integer paired with rowNumFieldSpecified; an unsent value reads back as 0.
        ''' </summary>
        Private rowNumField As Integer
        
        Private rowNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering here restarts at 0 because it is scoped to this type's own elements,
        ''' running 0 to 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning raises PropertyChanged for dadosSessao on this object only, not on a parent
        ''' record that holds it.
        ''' </summary>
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
        Public Property enderHAB() As String
            Get
                Return Me.enderHABField
            End Get
            Set
                Me.enderHABField = value
                Me.RaisePropertyChanged("enderHAB")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property enderHabCep() As String
            Get
                Return Me.enderHabCepField
            End Get
            Set
                Me.enderHabCepField = value
                Me.RaisePropertyChanged("enderHabCep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property enderHabMunicipio() As String
            Get
                Return Me.enderHabMunicipioField
            End Get
            Set
                Me.enderHabMunicipioField = value
                Me.RaisePropertyChanged("enderHabMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property enderHabUf() As String
            Get
                Return Me.enderHabUfField
            End Get
            Set
                Me.enderHabUfField = value
                Me.RaisePropertyChanged("enderHabUf")
            End Set
        End Property
        
        ''' <summary>
        ''' The address strings are stored and sent as given; none is split, validated or trimmed,
        ''' and Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property enderPostal() As String
            Get
                Return Me.enderPostalField
            End Get
            Set
                Me.enderPostalField = value
                Me.RaisePropertyChanged("enderPostal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property enderPostalCep() As String
            Get
                Return Me.enderPostalCepField
            End Get
            Set
                Me.enderPostalCepField = value
                Me.RaisePropertyChanged("enderPostalCep")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while enderPostalCodGddOrigemSpecified is True; otherwise the element is
        ''' left out even when a value is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property enderPostalCodGddOrigem() As SByte
            Get
                Return Me.enderPostalCodGddOrigemField
            End Get
            Set
                Me.enderPostalCodGddOrigemField = value
                Me.RaisePropertyChanged("enderPostalCodGddOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the output; it is matched to enderPostalCodGddOrigem by
        ''' name, so both names must change together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property enderPostalCodGddOrigemSpecified() As Boolean
            Get
                Return Me.enderPostalCodGddOrigemFieldSpecified
            End Get
            Set
                Me.enderPostalCodGddOrigemFieldSpecified = value
                Me.RaisePropertyChanged("enderPostalCodGddOrigemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property enderPostalMunicipio() As String
            Get
                Return Me.enderPostalMunicipioField
            End Get
            Set
                Me.enderPostalMunicipioField = value
                Me.RaisePropertyChanged("enderPostalMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property enderPostalPlacaVeiculo() As String
            Get
                Return Me.enderPostalPlacaVeiculoField
            End Get
            Set
                Me.enderPostalPlacaVeiculoField = value
                Me.RaisePropertyChanged("enderPostalPlacaVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property enderPostalUf() As String
            Get
                Return Me.enderPostalUfField
            End Get
            Set
                Me.enderPostalUfField = value
                Me.RaisePropertyChanged("enderPostalUf")
            End Set
        End Property
        
        ''' <summary>
        ''' The last serialized member, at Order 12; absent from incoming XML, it stays 0 with
        ''' rowNumSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to True without assigning rowNum sends the default 0 as an explicit
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate event from the parent class's event, so listeners must attach to each object
        ''' they want to watch.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the parent class, called by every setter here after the field is
        ''' stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds new event arguments on each call, passing the property name supplied by the
            ' setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
