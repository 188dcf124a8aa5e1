' Two XML-serializable data classes hold values that XmlSerializer writes as, and reads from,
' child elements in the namespace set by their XmlType attribute. processoPenalidadeManualED nests
' one documentoExternoED through its documentoExternoED property, along with other nested objects.
' In both classes each property wraps a private backing field, and each setter stores the value
' and then calls RaisePropertyChanged, so bound listeners learn of every assignment. Value-type
' members are paired with an XmlIgnore'd Boolean named with a Specified suffix, which
' XmlSerializer consults to decide whether to write the element. The Order numbers fix the
' sequence of elements on the wire.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRelatoriosWS

    ''' <summary>
    ''' Serializable lets runtime serializers copy every backing field, the Specified flags
    ''' included, while the XmlType namespace governs the XML form. DebuggerStepThrough makes the
    ''' debugger step over the property bodies instead of entering them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadeManualED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Short defaults to 0, so the value alone cannot tell "never set" from a real 0.
        ''' codGddTpBenefPrevFieldSpecified below carries that distinction.
        ''' </summary>
        Private codGddTpBenefPrevField As Short

        ''' <summary>
        ''' This starts False, and the codGddTpBenefPrev setter does not change it. Assigning
        ''' codGddTpBenefPrev = 5 without also setting codGddTpBenefPrevSpecified = True leaves the
        ''' element out of the XML entirely.
        ''' </summary>
        Private codGddTpBenefPrevFieldSpecified As Boolean

        ''' <summary>
        ''' A Long covers the full signed 64-bit range, up to 9,223,372,036,854,775,807, so the
        ''' element accepts values an Integer field could not hold.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' String members have no Specified partner, because XmlSerializer omits an element whose
        ''' string is Nothing. An empty string, by contrast, is written as an empty element.
        ''' </summary>
        Private confirmaField As String

        ''' <summary>
        ''' The same sessionED type also appears as dadosSessao on documentoExternoED. XmlSerializer
        ''' does not track shared references, so one instance assigned to both is written twice.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private documentoExternoEDField As documentoExternoED

        ''' <summary>
        ''' Date defaults to DateTime.MinValue (0001-01-01T00:00:00). If dthCessacaoSpecified were
        ''' ignored, that default would go out as a real date, which is why the flag gates the
        ''' element.
        ''' </summary>
        Private dthCessacaoField As Date

        Private dthCessacaoFieldSpecified As Boolean

        Private dthConcessaoField As Date

        Private dthConcessaoFieldSpecified As Boolean

        Private emailRespostaField As String

        ''' <summary>
        ''' For a Boolean, False is both the default and a meaningful value. Only
        ''' exibirPreviewNotificacaoFieldSpecified tells an explicit False apart from an omitted
        ''' element.
        ''' </summary>
        Private exibirPreviewNotificacaoField As Boolean

        Private exibirPreviewNotificacaoFieldSpecified As Boolean

        ''' <summary>
        ''' The ind* members are plain Strings, and the class applies no check on length or content.
        ''' Whatever is assigned is escaped by XmlSerializer and written unchanged.
        ''' </summary>
        Private indImpedCondutorField As String

        Private indJuntaMedicaField As String

        Private indNotificaCondutorField As String

        Private indRecolhimentoField As String

        Private indRequerDthCessacaoField As String

        Private indRespostaAutomaticaField As String

        ''' <summary>
        ''' Each entry becomes one repeated lstSeqInfMedPsi element with no wrapper element. For
        ''' example, {3, Nothing, 7} yields three elements, the middle one written as nil. A Nothing
        ''' array and an empty array both produce no elements.
        ''' </summary>
        Private lstSeqInfMedPsiField() As Nullable(Of Integer)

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

        ''' <summary>
        ''' Nested object members have no Specified flag. A Nothing reference simply omits the
        ''' element, while a non-Nothing one is serialized in full at its Order position.
        ''' </summary>
        Private origemMedidaAdmEDField As origemMedidaAdmED

        ''' <summary>
        ''' Nothing stops these three fields from referencing one instance. Each is serialized
        ''' separately under its own element name.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED

        Private penaCnhJudicialEDField As penaCnhED

        Private penaCnhResultanteField As penaCnhED

        Private processoPenalidadeEDField As processoPenalidadeED

        ''' <summary>
        ''' samdInfMedPsi is a single Integer with its own Specified flag. It is independent of the
        ''' lstSeqInfMedPsi array, and nothing in this class keeps the two in step.
        ''' </summary>
        Private samdInfMedPsiField As Integer

        Private samdInfMedPsiFieldSpecified As Boolean

        ''' <summary>
        ''' A Short holds -32,768 to 32,767, and assigning a larger Integer to tpSituacao fails at
        ''' conversion rather than being truncated.
        ''' </summary>
        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' This is the last element, at Order 34. It is a String and is omitted when Nothing.
        ''' </summary>
        Private ufOrigemField As String

        ''' <summary>
        ''' Order values here run from 0 to 34 without gaps. XmlSerializer requires every serialized
        ''' member of a class to have an Order once any member has one, so a new member needs a
        ''' unique Order of its own. Element sequence follows these numbers, not the declaration
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpBenefPrev() As Short
            Get
                Return Me.codGddTpBenefPrevField
            End Get
            Set
                ' The field is assigned before the event is raised. A PropertyChanged handler that
                ' reads codGddTpBenefPrev therefore already sees the new value.
                Me.codGddTpBenefPrevField = value
                ' The event fires on every assignment, including one that stores the value already
                ' held. Listeners must tolerate repeated notifications.
                Me.RaisePropertyChanged("codGddTpBenefPrev")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. XmlSerializer pairs it
        ''' with codGddTpBenefPrev purely by the "Specified" name suffix, so renaming either
        ''' property breaks the link silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpBenefPrevSpecified() As Boolean
            Get
                Return Me.codGddTpBenefPrevFieldSpecified
            End Get
            Set
                Me.codGddTpBenefPrevFieldSpecified = value
                ' The flag raises its own name, so a listener filtering on "codGddTpBenefPrev" is
                ' not told when the element is switched on or off.
                Me.RaisePropertyChanged("codGddTpBenefPrevSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' The Long is stored as given and written as a decimal integer only when
                ' codProcessoPenalidadeSpecified is True.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property confirma() As String
            Get
                Return Me.confirmaField
            End Get
            Set
                ' Setting Nothing here removes the element from the next serialization. There is
                ' no separate flag to clear.
                Me.confirmaField = value
                Me.RaisePropertyChanged("confirma")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Only the reference in the field is replaced. Changes made later inside the
                ' assigned object raise no PropertyChanged on this class.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthCessacao() As Date
            Get
                Return Me.dthCessacaoField
            End Get
            Set
                ' The Date's Kind is not adjusted here. XmlSerializer formats it according to that
                ' Kind, so callers control how the time zone appears.
                Me.dthCessacaoField = value
                Me.RaisePropertyChanged("dthCessacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCessacaoSpecified() As Boolean
            Get
                Return Me.dthCessacaoFieldSpecified
            End Get
            Set
                ' On deserialization XmlSerializer sets this flag to True when a dthCessacao
                ' element is present. After reading, the flag is the reliable test for whether the
                ' date was sent.
                Me.dthCessacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthCessacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthConcessao() As Date
            Get
                Return Me.dthConcessaoField
            End Get
            Set
                ' The same Specified gating applies as for dthCessacao: the date is sent only
                ' while dthConcessaoSpecified is True.
                Me.dthConcessaoField = value
                Me.RaisePropertyChanged("dthConcessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthConcessaoSpecified() As Boolean
            Get
                Return Me.dthConcessaoFieldSpecified
            End Get
            Set
                Me.dthConcessaoFieldSpecified = value
                Me.RaisePropertyChanged("dthConcessaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property emailResposta() As String
            Get
                Return Me.emailRespostaField
            End Get
            Set
                Me.emailRespostaField = value
                Me.RaisePropertyChanged("emailResposta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property exibirPreviewNotificacao() As Boolean
            Get
                Return Me.exibirPreviewNotificacaoField
            End Get
            Set
                ' Set exibirPreviewNotificacaoSpecified = True as well, or neither True nor False
                ' reaches the XML.
                Me.exibirPreviewNotificacaoField = value
                Me.RaisePropertyChanged("exibirPreviewNotificacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exibirPreviewNotificacaoSpecified() As Boolean
            Get
                Return Me.exibirPreviewNotificacaoFieldSpecified
            End Get
            Set
                Me.exibirPreviewNotificacaoFieldSpecified = value
                Me.RaisePropertyChanged("exibirPreviewNotificacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indImpedCondutor() As String
            Get
                Return Me.indImpedCondutorField
            End Get
            Set
                Me.indImpedCondutorField = value
                Me.RaisePropertyChanged("indImpedCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indJuntaMedica() As String
            Get
                Return Me.indJuntaMedicaField
            End Get
            Set
                Me.indJuntaMedicaField = value
                Me.RaisePropertyChanged("indJuntaMedica")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indNotificaCondutor() As String
            Get
                Return Me.indNotificaCondutorField
            End Get
            Set
                Me.indNotificaCondutorField = value
                Me.RaisePropertyChanged("indNotificaCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indRecolhimento() As String
            Get
                Return Me.indRecolhimentoField
            End Get
            Set
                Me.indRecolhimentoField = value
                Me.RaisePropertyChanged("indRecolhimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property indRequerDthCessacao() As String
            Get
                Return Me.indRequerDthCessacaoField
            End Get
            Set
                Me.indRequerDthCessacaoField = value
                Me.RaisePropertyChanged("indRequerDthCessacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property indRespostaAutomatica() As String
            Get
                Return Me.indRespostaAutomaticaField
            End Get
            Set
                Me.indRespostaAutomaticaField = value
                Me.RaisePropertyChanged("indRespostaAutomatica")
            End Set
        End Property

        ''' <summary>
        ''' The explicit element name matches the property name. IsNullable:=true is what makes
        ''' Nothing entries appear as nil elements instead of being dropped, which keeps positions:
        ''' {Nothing, 4} still yields two elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property lstSeqInfMedPsi() As Nullable(Of Integer)()
            Get
                ' The array itself is returned, not a copy. Changing an entry through the returned
                ' array alters this object without raising PropertyChanged, and only assigning a
                ' new array notifies listeners.
                Return Me.lstSeqInfMedPsiField
            End Get
            Set
                Me.lstSeqInfMedPsiField = value
                Me.RaisePropertyChanged("lstSeqInfMedPsi")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property mensagemPergunta() As String
            Get
                Return Me.mensagemPerguntaField
            End Get
            Set
                Me.mensagemPerguntaField = value
                Me.RaisePropertyChanged("mensagemPergunta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property mensagemStatus() As String
            Get
                Return Me.mensagemStatusField
            End Get
            Set
                Me.mensagemStatusField = value
                Me.RaisePropertyChanged("mensagemStatus")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                ' documentoExternoED has its own nroIntDocExterno. This class does not copy the
                ' value between the two, so both must be set separately if the service expects
                ' them to agree.
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                ' As with every Specified flag, this must be set to True alongside
                ' nroIntDocExterno for the element to be written.
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                ' The three nroIntPenaCnh* Integers are independent of the three penaCnhED object
                ' members. No setter here copies values from one to the other.
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntPenaCnhDet() As Integer
            Get
                Return Me.nroIntPenaCnhDetField
            End Get
            Set
                Me.nroIntPenaCnhDetField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDet")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhDetSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDetFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhDetFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDetSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntPenaCnhJud() As Integer
            Get
                Return Me.nroIntPenaCnhJudField
            End Get
            Set
                Me.nroIntPenaCnhJudField = value
                Me.RaisePropertyChanged("nroIntPenaCnhJud")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhJudSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhJudFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhJudFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhJudSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroIntProcPenlManual() As Integer
            Get
                Return Me.nroIntProcPenlManualField
            End Get
            Set
                Me.nroIntProcPenlManualField = value
                Me.RaisePropertyChanged("nroIntProcPenlManual")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcPenlManualSpecified() As Boolean
            Get
                Return Me.nroIntProcPenlManualFieldSpecified
            End Get
            Set
                Me.nroIntProcPenlManualFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcPenlManualSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroProcJudicial() As String
            Get
                Return Me.nroProcJudicialField
            End Get
            Set
                ' nroProcJudicial is stored as a String, so leading zeros and punctuation are kept
                ' exactly as assigned.
                Me.nroProcJudicialField = value
                Me.RaisePropertyChanged("nroProcJudicial")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with its type. Inside this class, origemMedidaAdmED
        ''' therefore refers to the property unless it is qualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property origemMedidaAdmED() As origemMedidaAdmED
            Get
                Return Me.origemMedidaAdmEDField
            End Get
            Set
                Me.origemMedidaAdmEDField = value
                Me.RaisePropertyChanged("origemMedidaAdmED")
            End Set
        End Property

        ''' <summary>
        ''' penaCnhCalmetecED, penaCnhJudicialED and penaCnhResultante share one type. The element
        ''' name alone tells them apart, so swapping their Order values or names changes which
        ''' sanction the service reads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                Return Me.penaCnhJudicialEDField
            End Get
            Set
                Me.penaCnhJudicialEDField = value
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property penaCnhResultante() As penaCnhED
            Get
                Return Me.penaCnhResultanteField
            End Get
            Set
                Me.penaCnhResultanteField = value
                Me.RaisePropertyChanged("penaCnhResultante")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                ' The processoPenalidadeED element is omitted when this reference is Nothing.
                ' There is no flag to set.
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property samdInfMedPsi() As Integer
            Get
                Return Me.samdInfMedPsiField
            End Get
            Set
                ' samdInfMedPsi is written only while samdInfMedPsiSpecified is True. Reading an
                ' XML without it leaves both the value at 0 and the flag False.
                Me.samdInfMedPsiField = value
                Me.RaisePropertyChanged("samdInfMedPsi")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfMedPsiSpecified() As Boolean
            Get
                Return Me.samdInfMedPsiFieldSpecified
            End Get
            Set
                Me.samdInfMedPsiFieldSpecified = value
                Me.RaisePropertyChanged("samdInfMedPsiSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao reaches the XML only when tpSituacaoSpecified is True. An unset
                ' status and status 0 are otherwise indistinguishable.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property ufOrigem() As String
            Get
                Return Me.ufOrigemField
            End Get
            Set
                ' ufOrigem is the last setter in the class. Its event name is the property name,
                ' like every other setter.
                Me.ufOrigemField = value
                Me.RaisePropertyChanged("ufOrigem")
            End Set
        End Property

        ''' <summary>
        ''' This event is the class's only INotifyPropertyChanged member. XmlSerializer ignores it,
        ''' so handlers are never part of the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' It is Protected so derived classes can notify for their own members. The event is raised
        ''' synchronously on the caller's thread, so handlers run before the setter returns. If a
        ''' handler throws, the exception leaves the setter with the field already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when there are no subscribers. Setters therefore need
            ' no null check, including during deserialization into a fresh instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' It shares the same XmlType namespace as processoPenalidadeManualED. As a nested
    ''' documentoExternoED element it serializes with the same unqualified child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The same default-0 problem applies here: codGddTipoProtocoloFieldSpecified marks whether
        ''' the Short is meant to be sent.
        ''' </summary>
        Private codGddTipoProtocoloField As Short

        Private codGddTipoProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' This is a separate field from processoPenalidadeManualED.dadosSessao, and setting one
        ''' does not set the other.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoFatoField As String

        Private descricaoOrigemField As String

        ''' <summary>
        ''' DateTime.MinValue is the default until assigned. dtImposicaoFieldSpecified decides
        ''' whether the date is written.
        ''' </summary>
        Private dtImposicaoField As Date

        Private dtImposicaoFieldSpecified As Boolean

        ''' <summary>
        ''' dthDoc and dthNovaDoc are separate dates with separate flags. Setting one does not imply
        ''' or copy the other.
        ''' </summary>
        Private dthDocField As Date

        Private dthDocFieldSpecified As Boolean

        Private dthNovaDocField As Date

        Private dthNovaDocFieldSpecified As Boolean

        ''' <summary>
        ''' The document name and number are Strings with no format check. Nothing omits their
        ''' elements.
        ''' </summary>
        Private nomeDoctoField As String

        Private nroDocField As String

        ''' <summary>
        ''' This value is independent of processoPenalidadeManualED.nroIntDocExterno, as noted
        ''' there.
        ''' </summary>
        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntTpDocExternoField As Integer

        Private nroIntTpDocExternoFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private nroProcessoField As String

        ''' <summary>
        ''' The protocol number is a Long, wider than the Integer identifiers around it, and has its
        ''' own Specified flag.
        ''' </summary>
        Private nroProtocoloField As Long

        Private nroProtocoloFieldSpecified As Boolean

        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED

        ''' <summary>
        ''' tpDoctoEfeitoSuspensivo is a Short with the usual Specified pairing, written at Order
        ''' 15.
        ''' </summary>
        Private tpDoctoEfeitoSuspensivoField As Short

        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean

        ''' <summary>
        ''' varaED is the last element at Order 16. nroIntVara is a separate Integer that no setter
        ''' here keeps consistent with it.
        ''' </summary>
        Private varaEDField As varaED

        ''' <summary>
        ''' This class's Order values run from 0 to 16 without gaps, and the same all-or-none Order
        ''' rule applies to new members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                ' As in processoPenalidadeManualED, the field is stored before the notification is
                ' raised.
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set
                Me.codGddTipoProtocoloFieldSpecified = value
                ' Setting codGddTipoProtocolo alone leaves this flag False, so the element stays
                ' out of the XML.
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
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
        Public Property descricaoFato() As String
            Get
                Return Me.descricaoFatoField
            End Get
            Set
                Me.descricaoFatoField = value
                Me.RaisePropertyChanged("descricaoFato")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricaoOrigem() As String
            Get
                Return Me.descricaoOrigemField
            End Get
            Set
                Me.descricaoOrigemField = value
                Me.RaisePropertyChanged("descricaoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set
                ' The date is stored as given, with no range or Kind adjustment.
                Me.dtImposicaoField = value
                Me.RaisePropertyChanged("dtImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtImposicaoSpecified() As Boolean
            Get
                Return Me.dtImposicaoFieldSpecified
            End Get
            Set
                ' On deserialization this flag is set True only when a dtImposicao element is
                ' present in the input.
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set
                Me.dthDocField = value
                Me.RaisePropertyChanged("dthDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDocSpecified() As Boolean
            Get
                Return Me.dthDocFieldSpecified
            End Get
            Set
                Me.dthDocFieldSpecified = value
                Me.RaisePropertyChanged("dthDocSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set
                Me.dthNovaDocField = value
                Me.RaisePropertyChanged("dthNovaDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNovaDocSpecified() As Boolean
            Get
                Return Me.dthNovaDocFieldSpecified
            End Get
            Set
                Me.dthNovaDocFieldSpecified = value
                Me.RaisePropertyChanged("dthNovaDocSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                ' Assigning this raises notification only on documentoExternoED. Listeners on the
                ' enclosing processoPenalidadeManualED hear nothing.
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
                ' Values up to 9,223,372,036,854,775,807 fit, and the element is written only
                ' while nroProtocoloSpecified is True.
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set
                ' Replacing the nested object raises PropertyChanged here. Changes inside the
                ' nested object do not.
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set
                Me.tpDoctoEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set
                ' A Nothing varaED omits the element, whatever nroIntVara holds.
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property

        ''' <summary>
        ''' This class declares its own event, separate from the one on processoPenalidadeManualED.
        ''' Subscribing to the outer object does not cover this one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This helper is a per-class copy with the same behaviour: synchronous, and a no-op when
        ''' there are no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
