' Defines two data types, processoPenalidadeManualED and origemMedidaAdmED, whose public
' properties map one-to-one onto XML elements so that XmlSerializer can read and write them as
' message bodies. Each property wraps a private backing field, and its setter stores the value and
' then raises PropertyChanged with the property's name, so a bound UI or other listener sees every
' assignment. Value-typed properties come paired with an XmlIgnore'd Specified flag that decides
' whether the element is written at all. Strings and object references are left out simply by
' being Nothing. processoPenalidadeManualED nests an origemMedidaAdmED, among other child types,
' at element position 27, so one serialized instance carries the other as a child element.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

#Region "GpnOficioWS"
Namespace GpnOficioWS

    ''' <summary>
    ''' XmlType places the type in the given XML namespace, while each member's Form:=Unqualified
    ''' makes its child elements carry no namespace qualification. A peer that expects qualified
    ''' child elements would therefore not match. DebuggerStepThrough makes the debugger step over
    ''' these accessors, and DesignerCategory("code") opens the file in the code view instead of a
    ''' designer surface.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")> _
    Public Class processoPenalidadeManualED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Value-type fields like this one start at 0 and can never be Nothing, so 0 alone cannot
        ''' tell "not sent" apart from "sent as zero". The companion Specified field below carries
        ''' that distinction.
        ''' </summary>
        Private codGddTpBenefPrevField As Short

        ''' <summary>
        ''' XmlSerializer recognizes the name pattern &lt;member&gt;Specified. When serializing, it
        ''' writes codGddTpBenefPrev only if this flag is True. When deserializing, it sets the flag
        ''' to True if the element was present. Every value-typed element in this class follows the
        ''' same pairing.
        ''' </summary>
        Private codGddTpBenefPrevFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' String and object fields have no Specified companion. XmlSerializer omits such an
        ''' element when its value is Nothing.
        ''' </summary>
        Private confirmaField As String

        Private dadosSessaoField As sessionED

        Private documentoExternoEDField As documentoExternoED

        ''' <summary>
        ''' Left unset, this holds DateTime.MinValue. It reaches the XML only when
        ''' dthCessacaoSpecified is True, so an untouched date is not sent unless that flag is
        ''' raised.
        ''' </summary>
        Private dthCessacaoField As System.DateTime

        Private dthCessacaoFieldSpecified As Boolean

        Private dthConcessaoField As System.DateTime

        Private dthConcessaoFieldSpecified As Boolean

        Private emailRespostaField As String

        ''' <summary>
        ''' For this Boolean the flag gives three states on the wire: absent (flag False), false, or
        ''' true. Reading exibirPreviewNotificacao alone cannot tell absent apart from false.
        ''' </summary>
        Private exibirPreviewNotificacaoField As Boolean

        Private exibirPreviewNotificacaoFieldSpecified As Boolean

        Private indImpedCondutorField As String

        Private indJuntaMedicaField As String

        Private indNotificaCondutorField As String

        Private indRecolhimentoField As String

        Private indRequerDthCessacaoField As String

        Private indRespostaAutomaticaField As String

        ''' <summary>
        ''' The array holds nullable integers, so any single entry can be Nothing independently of
        ''' the others. The IsNullable setting on the property turns such an entry into a nil
        ''' element rather than dropping it.
        ''' </summary>
        Private lstSeqInfMedPsiField() As System.Nullable(Of Integer)

        Private mensagemPerguntaField As String

        Private mensagemStatusField As String

        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntOrigemMedAdmField As Integer

        Private nroIntOrigemMedAdmFieldSpecified As Boolean

        Private nroIntPenaCnhField As Integer

        Private nroIntPenaCnhFieldSpecified As Boolean

        Private nroIntPenaCnhDetField As Integer

        Private nroIntPenaCnhDetFieldSpecified As Boolean

        Private nroIntPenaCnhJudField As Integer

        Private nroIntPenaCnhJudFieldSpecified As Boolean

        Private nroIntProcPenlManualField As Integer

        Private nroIntProcPenlManualFieldSpecified As Boolean

        Private nroProcJudicialField As String

        Private observacaoField As String

        Private origemMedidaAdmEDField As origemMedidaAdmED

        ''' <summary>
        ''' penaCnhCalmetecEDField, penaCnhJudicialEDField and penaCnhResultanteField share the type
        ''' penaCnhED but serialize as three differently named elements. A consumer tells them apart
        ''' only by element name.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED

        Private penaCnhJudicialEDField As penaCnhED

        Private penaCnhResultanteField As penaCnhED

        Private processoPenalidadeEDField As processoPenalidadeED

        Private samdInfMedPsiField As Integer

        Private samdInfMedPsiFieldSpecified As Boolean

        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        Private ufOrigemField As String

        ''' <summary>
        ''' Order fixes this element's position in the output sequence. XmlSerializer requires that
        ''' once any serialized member of a type uses Order, all of them do. A new element added to
        ''' this class must therefore get its own Order value, or building a serializer for the type
        ''' fails. The XmlIgnore'd Specified flags take no Order.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddTpBenefPrev() As Short
            Get
                Return Me.codGddTpBenefPrevField
            End Get
            Set(ByVal value As Short)
                ' Assigning the value does not set codGddTpBenefPrevSpecified, so a caller that
                ' wants the element sent must set both. The same holds for every value-typed
                ' property in this file.
                Me.codGddTpBenefPrevField = value
                ' The event is raised after the field is updated, so a handler that reads the
                ' property back sees the new value. The string must match the property name
                ' exactly, or name-based listeners such as data bindings will not refresh.
                Me.RaisePropertyChanged("codGddTpBenefPrev")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself from becoming an element, while XmlSerializer still uses
        ''' it by name to decide whether to write codGddTpBenefPrev.
        ''' </summary>
        <XmlIgnoreAttribute()> _
        Public Property codGddTpBenefPrevSpecified() As Boolean
            Get
                Return Me.codGddTpBenefPrevFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTpBenefPrevFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpBenefPrevSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                ' This is the only 64-bit field in the class; the other numeric identifiers are
                ' Integer or Short, so its values do not always fit in them.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Example: with codProcessoPenalidade = 42 and this flag False, the serialized
                ' object has no codProcessoPenalidade element at all. Setting the flag True emits
                ' the element with 42. After deserialization, a False here means the element was
                ' absent and the property still holds 0.
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property confirma() As String
            Get
                Return Me.confirmaField
            End Get
            Set(ByVal value As String)
                Me.confirmaField = value
                Me.RaisePropertyChanged("confirma")
            End Set
        End Property

        ''' <summary>
        ''' dadosSessao appears in both classes of this file with the same type, sessionED, but the
        ''' two are separate properties. The outer object's session data does not reach a nested
        ''' origemMedidaAdmED unless a caller assigns it there as well.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set(ByVal value As documentoExternoED)
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dthCessacao() As System.DateTime
            Get
                Return Me.dthCessacaoField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dthCessacaoField = value
                Me.RaisePropertyChanged("dthCessacao")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property dthCessacaoSpecified() As Boolean
            Get
                Return Me.dthCessacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' dthCessacao and dthConcessao each have their own flag, so one date can be sent
                ' while the other is left out.
                Me.dthCessacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthCessacaoSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property dthConcessao() As System.DateTime
            Get
                Return Me.dthConcessaoField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dthConcessaoField = value
                Me.RaisePropertyChanged("dthConcessao")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property dthConcessaoSpecified() As Boolean
            Get
                Return Me.dthConcessaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthConcessaoFieldSpecified = value
                Me.RaisePropertyChanged("dthConcessaoSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property emailResposta() As String
            Get
                Return Me.emailRespostaField
            End Get
            Set(ByVal value As String)
                Me.emailRespostaField = value
                Me.RaisePropertyChanged("emailResposta")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property exibirPreviewNotificacao() As Boolean
            Get
                Return Me.exibirPreviewNotificacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.exibirPreviewNotificacaoField = value
                Me.RaisePropertyChanged("exibirPreviewNotificacao")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property exibirPreviewNotificacaoSpecified() As Boolean
            Get
                Return Me.exibirPreviewNotificacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.exibirPreviewNotificacaoFieldSpecified = value
                Me.RaisePropertyChanged("exibirPreviewNotificacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The ind* properties are free strings with no check in the setter. Whatever value is
        ''' assigned is serialized as it is, and Nothing omits the element.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property indImpedCondutor() As String
            Get
                Return Me.indImpedCondutorField
            End Get
            Set(ByVal value As String)
                Me.indImpedCondutorField = value
                Me.RaisePropertyChanged("indImpedCondutor")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property indJuntaMedica() As String
            Get
                Return Me.indJuntaMedicaField
            End Get
            Set(ByVal value As String)
                Me.indJuntaMedicaField = value
                Me.RaisePropertyChanged("indJuntaMedica")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property indNotificaCondutor() As String
            Get
                Return Me.indNotificaCondutorField
            End Get
            Set(ByVal value As String)
                Me.indNotificaCondutorField = value
                Me.RaisePropertyChanged("indNotificaCondutor")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property indRecolhimento() As String
            Get
                Return Me.indRecolhimentoField
            End Get
            Set(ByVal value As String)
                Me.indRecolhimentoField = value
                Me.RaisePropertyChanged("indRecolhimento")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property indRequerDthCessacao() As String
            Get
                Return Me.indRequerDthCessacaoField
            End Get
            Set(ByVal value As String)
                Me.indRequerDthCessacaoField = value
                Me.RaisePropertyChanged("indRequerDthCessacao")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property indRespostaAutomatica() As String
            Get
                Return Me.indRespostaAutomaticaField
            End Get
            Set(ByVal value As String)
                Me.indRespostaAutomaticaField = value
                Me.RaisePropertyChanged("indRespostaAutomatica")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement, rather than XmlArray, is applied to the array, so each entry becomes its own
        ''' repeated lstSeqInfMedPsi element with no wrapper element. IsNullable:=True makes a
        ''' Nothing entry serialize as an element marked xsi:nil instead of being skipped. Example:
        ''' {3, Nothing, 7} yields three lstSeqInfMedPsi elements, with the middle one nil. A
        ''' Nothing array yields no elements.
        ''' </summary>
        <XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=16)> _
        Public Property lstSeqInfMedPsi() As System.Nullable(Of Integer)()
            Get
                Return Me.lstSeqInfMedPsiField
            End Get
            Set(ByVal value As System.Nullable(Of Integer)())
                ' The event fires only when the whole array is replaced. Writing into an entry of
                ' the existing array leaves the field reference unchanged and raises nothing.
                Me.lstSeqInfMedPsiField = value
                Me.RaisePropertyChanged("lstSeqInfMedPsi")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property mensagemPergunta() As String
            Get
                Return Me.mensagemPerguntaField
            End Get
            Set(ByVal value As String)
                Me.mensagemPerguntaField = value
                Me.RaisePropertyChanged("mensagemPergunta")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property mensagemStatus() As String
            Get
                Return Me.mensagemStatusField
            End Get
            Set(ByVal value As String)
                Me.mensagemStatusField = value
                Me.RaisePropertyChanged("mensagemStatus")
            End Set
        End Property

        ''' <summary>
        ''' nroIntDocExterno is stored independently of documentoExternoED. Setting one does not
        ''' update the other, so keeping them consistent is up to the caller.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This value is separate from the nroIntOrigemMedAdm inside the nested origemMedidaAdmED
        ''' at Order 27. Both can be sent, and nothing here keeps them equal.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property nroIntPenaCnhDet() As Integer
            Get
                Return Me.nroIntPenaCnhDetField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhDetField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDet")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhDetSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDetFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhDetFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDetSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property nroIntPenaCnhJud() As Integer
            Get
                Return Me.nroIntPenaCnhJudField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhJudField = value
                Me.RaisePropertyChanged("nroIntPenaCnhJud")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhJudSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhJudFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhJudFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhJudSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property nroIntProcPenlManual() As Integer
            Get
                Return Me.nroIntProcPenlManualField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntProcPenlManualField = value
                Me.RaisePropertyChanged("nroIntProcPenlManual")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property nroIntProcPenlManualSpecified() As Boolean
            Get
                Return Me.nroIntProcPenlManualFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntProcPenlManualFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcPenlManualSpecified")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property nroProcJudicial() As String
            Get
                Return Me.nroProcJudicialField
            End Get
            Set(ByVal value As String)
                Me.nroProcJudicialField = value
                Me.RaisePropertyChanged("nroProcJudicial")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set(ByVal value As String)
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property origemMedidaAdmED() As origemMedidaAdmED
            Get
                Return Me.origemMedidaAdmEDField
            End Get
            Set(ByVal value As origemMedidaAdmED)
                Me.origemMedidaAdmEDField = value
                Me.RaisePropertyChanged("origemMedidaAdmED")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)> _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)> _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                Return Me.penaCnhJudicialEDField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhJudicialEDField = value
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property

        ''' <summary>
        ''' The three penaCnhED properties are serialized by name. Renaming any of them changes its
        ''' element name and therefore the shape of the XML exchanged.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)> _
        Public Property penaCnhResultante() As penaCnhED
            Get
                Return Me.penaCnhResultanteField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhResultanteField = value
                Me.RaisePropertyChanged("penaCnhResultante")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set(ByVal value As processoPenalidadeED)
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' samdInfMedPsi is a single Integer with its own Specified flag and is independent of the
        ''' lstSeqInfMedPsi array; no link between them is enforced.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
        Public Property samdInfMedPsi() As Integer
            Get
                Return Me.samdInfMedPsiField
            End Get
            Set(ByVal value As Integer)
                Me.samdInfMedPsiField = value
                Me.RaisePropertyChanged("samdInfMedPsi")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property samdInfMedPsiSpecified() As Boolean
            Get
                Return Me.samdInfMedPsiFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdInfMedPsiFieldSpecified = value
                Me.RaisePropertyChanged("samdInfMedPsiSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short limits tpSituacao to -32768 through 32767. Converting a larger Integer into it
        ''' throws OverflowException when overflow checks are on.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)> _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As Short)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' ufOrigem has the highest Order, 34, so it is the last element written. A member appended
        ''' after it would take Order 35.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)> _
        Public Property ufOrigem() As String
            Get
                Return Me.ufOrigemField
            End Get
            Set(ByVal value As String)
                Me.ufOrigemField = value
                Me.RaisePropertyChanged("ufOrigem")
            End Set
        End Property

        ''' <summary>
        ''' Every setter in the class goes through RaisePropertyChanged below rather than raising
        ''' this event directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' The method is Protected, so derived classes can raise the event for their own members.
        ''' There is no equality check, so assigning the current value again still notifies
        ''' listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects built only for
            ' serialization need no null check before raising.
            RaiseEvent PropertyChanged(Me, New  _
                    System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' origemMedidaAdmED uses the same attributes, Specified pairing and notification pattern as
    ''' processoPenalidadeManualED. It appears as the origemMedidaAdmED child element of that class.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")> _
    Public Class origemMedidaAdmED
        Inherits Object
        Implements INotifyPropertyChanged


        ''' <summary>
        ''' The field has type controlePropriedadesOrg and is serialized as a nested element; a
        ''' value of Nothing leaves that element out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private indAtivoField As String

        Private nroIntOrigemMedAdmField As Integer

        Private nroIntOrigemMedAdmFieldSpecified As Boolean

        ''' <summary>
        ''' Order numbering restarts at 0 in each type and sequences elements only within
        ''' origemMedidaAdmED.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                ' indAtivo is accepted as any string, with no check. Nothing omits the element,
                ' and any other value is written verbatim.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' This nroIntOrigemMedAdm belongs to the nested object. processoPenalidadeManualED carries
        ''' its own nroIntOrigemMedAdm at Order 20, and assigning either one leaves the other
        ''' unchanged.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property

        <XmlIgnoreAttribute()> _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' As in the outer class, an origemMedidaAdmED with this flag False serializes
                ' without nroIntOrigemMedAdm, whatever number the property holds.
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own PropertyChanged event and raiser. Listeners on a
        ''' processoPenalidadeManualED therefore do not hear changes made inside its nested
        ''' origemMedidaAdmED or other child objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' This raiser behaves the same as the outer class's: protected, unconditional, and called
        ''' after each field write.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New  _
                    System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
#End Region
