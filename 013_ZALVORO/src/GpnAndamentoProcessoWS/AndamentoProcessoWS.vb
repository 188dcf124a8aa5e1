' Two XML-serializable data classes, processoPenalidadeManualED and documentoExternoED, hold the
' values sent to and received from a web service; the first nests the second through its
' documentoExternoED property. Every public property reads a private backing field, and every
' setter stores the value and then calls RaisePropertyChanged, so listeners hear each assignment.
' Most value-type members come with a hidden XxxSpecified flag: XmlSerializer checks it to decide
' whether to write the element, and sets it when the element is read. The Order indexes fix
' element order in the XML, and here they follow declaration order.
Namespace GpnAndamentoProcessoWS

'''<remarks/>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/")>  _
Public Class processoPenalidadeManualED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A Short holds only -32768 to 32767. Its default of 0 looks the same as a real zero, so
    ''' codGddTpBenefPrevFieldSpecified records whether a value is really present.
    ''' </summary>
    Private codGddTpBenefPrevField As Short

    ''' <summary>
    ''' Paired with codGddTpBenefPrevField. When it is False, XmlSerializer leaves the element out
    ''' even if the value is nonzero. When incoming XML contains the element, the serializer sets it
    ''' to True.
    ''' </summary>
    Private codGddTpBenefPrevFieldSpecified As Boolean

    ''' <summary>
    ''' A Long, so codProcessoPenalidade values up to 9,223,372,036,854,775,807 round-trip without
    ''' truncation, unlike the Integer members of this class.
    ''' </summary>
    Private codProcessoPenalidadeField As Long

    ''' <summary>
    ''' Same role as the other Specified flags. With the flag left False, codProcessoPenalidade = 42
    ''' is not sent at all.
    ''' </summary>
    Private codProcessoPenalidadeFieldSpecified As Boolean

    Private codTpProcPenlField As Integer

    Private codTpProcPenlFieldSpecified As Boolean

    ''' <summary>
    ''' String members have no Specified partner because a Nothing reference already means absent.
    ''' With IsNullable left at its default, XmlSerializer omits a Nothing string element instead of
    ''' writing xsi:nil.
    ''' </summary>
    Private confirmaField As String

    ''' <summary>
    ''' A reference to a sessionED instance. The same property name appears in documentoExternoED,
    ''' but the two fields are independent, and no code here copies one into the other.
    ''' </summary>
    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' Serialized as a nested element whose children follow the Order indexes declared in the
    ''' documentoExternoED class below. Nothing here omits the element.
    ''' </summary>
    Private documentoExternoEDField As documentoExternoED

    ''' <summary>
    ''' A Date defaults to DateTime.MinValue. Assigning dthCessacao alone does not get it sent:
    ''' dthCessacaoSpecified must also be set to True, or the element is left out.
    ''' </summary>
    Private dthCessacaoField As Date

    Private dthCessacaoFieldSpecified As Boolean

    ''' <summary>
    ''' Same pairing rule as dthCessacaoField, with its own independent flag, so one date can be
    ''' sent while the other is omitted.
    ''' </summary>
    Private dthConcessaoField As Date

    Private dthConcessaoFieldSpecified As Boolean

    Private emailRespostaField As String

    ''' <summary>
    ''' A Boolean defaults to False. Its Specified flag is what tells an explicit False apart from
    ''' an element that was never sent.
    ''' </summary>
    Private exibirPreviewNotificacaoField As Boolean

    Private exibirPreviewNotificacaoFieldSpecified As Boolean

    ''' <summary>
    ''' The ind* indicators are Strings, not Booleans, so whatever text arrives is kept unchanged,
    ''' and no value is checked or converted here.
    ''' </summary>
    Private indImpedCondutorField As String

    Private indJuntaMedicaField As String

    Private indNotificaCondutorField As String

    Private indRecolhimentoField As String

    Private indRequerDthCessacaoField As String

    Private indRespostaAutomaticaField As String

    ''' <summary>
    ''' Each array entry becomes one repeated lstSeqInfMedPsi element with no wrapper element. A
    ''' Nothing entry is written with xsi:nil="true" because of IsNullable on the property.
    ''' </summary>
    Private lstSeqInfMedPsiField() As Nullable(Of Integer)

    Private mensagemPerguntaField As String

    Private mensagemStatusField As String

    ''' <summary>
    ''' This number is independent of the same-named field in documentoExternoED; no code here keeps
    ''' the two equal.
    ''' </summary>
    Private nroIntDocExternoField As Integer

    Private nroIntDocExternoFieldSpecified As Boolean

    Private nroIntOrigemMedAdmField As Integer

    Private nroIntOrigemMedAdmFieldSpecified As Boolean

    ''' <summary>
    ''' The penalty numbers nroIntPenaCnh, nroIntPenaCnhDet and nroIntPenaCnhJud each have their own
    ''' Specified flag, so any subset of them can be sent.
    ''' </summary>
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
    ''' Reference members like this one are written only when not Nothing, and have no Specified
    ''' flag.
    ''' </summary>
    Private origemMedidaAdmEDField As origemMedidaAdmED

    ''' <summary>
    ''' Three members share the penaCnhED type. XmlSerializer tells them apart only by element name,
    ''' so renaming a property changes the XML contract.
    ''' </summary>
    Private penaCnhCalmetecEDField As penaCnhED

    Private penaCnhJudicialEDField As penaCnhED

    Private penaCnhResultanteField As penaCnhED

    Private processoPenalidadeEDField As processoPenalidadeED

    ''' <summary>
    ''' Unlike lstSeqInfMedPsi, this single Integer uses 0 plus a Specified flag to signal absence.
    ''' </summary>
    Private samdInfMedPsiField As Integer

    Private samdInfMedPsiFieldSpecified As Boolean

    ''' <summary>
    ''' The Short range applies here too; values outside -32768 to 32767 cannot be stored in this
    ''' field.
    ''' </summary>
    Private tpSituacaoField As Short

    Private tpSituacaoFieldSpecified As Boolean

    ''' <summary>
    ''' The last element, with Order 34. An XmlSerializer type that sets Order on any of its members
    ''' must set it on all of them, so a new member needs an Order value too.
    ''' </summary>
    Private ufOrigemField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=0)>  _
    Public Property codGddTpBenefPrev() As Short
        Get
            ' Getters return the stored value with no side effects and no notification.
            Return Me.codGddTpBenefPrevField
        End Get
        Set
            ' The value is stored before the notification so that handlers reading the property
            ' see the new value; reversing these two lines would hand listeners the old one.
            Me.codGddTpBenefPrevField = value
            ' The literal must match the property name exactly. After a rename, listeners
            ' filtering on "codGddTpBenefPrev" would silently stop matching. The event is raised
            ' even when the new value equals the old one.
            Me.RaisePropertyChanged("codGddTpBenefPrev")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codGddTpBenefPrevSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it only through the
            ' Specified naming convention next to codGddTpBenefPrev.
            Return Me.codGddTpBenefPrevFieldSpecified
        End Get
        Set
            ' Changing the flag raises its own notification, under the name ending in Specified,
            ' not under codGddTpBenefPrev.
            Me.codGddTpBenefPrevFieldSpecified = value
            Me.RaisePropertyChanged("codGddTpBenefPrevSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=1)>  _
    Public Property codProcessoPenalidade() As Long
        Get
            Return Me.codProcessoPenalidadeField
        End Get
        Set
            ' Assigning codProcessoPenalidade does not touch codProcessoPenalidadeSpecified;
            ' callers must set both for the value to be serialized.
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
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=2)>  _
    Public Property codTpProcPenl() As Integer
        Get
            Return Me.codTpProcPenlField
        End Get
        Set
            ' For example, codTpProcPenl = 3 with codTpProcPenlSpecified False sends nothing.
            ' Setting the flag to True produces the element with 3.
            Me.codTpProcPenlField = value
            Me.RaisePropertyChanged("codTpProcPenl")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=3)>  _
    Public Property confirma() As String
        Get
            Return Me.confirmaField
        End Get
        Set
            ' Nothing is a valid assignment and still raises PropertyChanged. On serialization the
            ' confirma element is simply omitted.
            Me.confirmaField = value
            Me.RaisePropertyChanged("confirma")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=4)>  _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set
            ' Replacing the reference raises notification here, but changes made inside the
            ' referenced object raise only that object's own events, if it has any.
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=5)>  _
    Public Property documentoExternoED() As documentoExternoED
        Get
            Return Me.documentoExternoEDField
        End Get
        Set
            ' Setting a different documentoExternoED instance notifies listeners of this class.
            ' Later edits to that instance's properties raise events only on the nested object.
            Me.documentoExternoEDField = value
            Me.RaisePropertyChanged("documentoExternoED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=6)>  _
    Public Property dthCessacao() As Date
        Get
            Return Me.dthCessacaoField
        End Get
        Set
            ' After deserialization without this element, the value stays DateTime.MinValue and
            ' dthCessacaoSpecified stays False. Check the flag, not the date.
            Me.dthCessacaoField = value
            Me.RaisePropertyChanged("dthCessacao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dthCessacaoSpecified() As Boolean
        Get
            Return Me.dthCessacaoFieldSpecified
        End Get
        Set
            Me.dthCessacaoFieldSpecified = value
            Me.RaisePropertyChanged("dthCessacaoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=7)>  _
    Public Property dthConcessao() As Date
        Get
            Return Me.dthConcessaoField
        End Get
        Set
            Me.dthConcessaoField = value
            Me.RaisePropertyChanged("dthConcessao")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=8)>  _
    Public Property emailResposta() As String
        Get
            Return Me.emailRespostaField
        End Get
        Set
            Me.emailRespostaField = value
            Me.RaisePropertyChanged("emailResposta")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=9)>  _
    Public Property exibirPreviewNotificacao() As Boolean
        Get
            Return Me.exibirPreviewNotificacaoField
        End Get
        Set
            ' Setting False here still sends False only if exibirPreviewNotificacaoSpecified is
            ' True; otherwise the element is absent.
            Me.exibirPreviewNotificacaoField = value
            Me.RaisePropertyChanged("exibirPreviewNotificacao")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=10)>  _
    Public Property indImpedCondutor() As String
        Get
            Return Me.indImpedCondutorField
        End Get
        Set
            Me.indImpedCondutorField = value
            Me.RaisePropertyChanged("indImpedCondutor")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=11)>  _
    Public Property indJuntaMedica() As String
        Get
            Return Me.indJuntaMedicaField
        End Get
        Set
            Me.indJuntaMedicaField = value
            Me.RaisePropertyChanged("indJuntaMedica")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=12)>  _
    Public Property indNotificaCondutor() As String
        Get
            Return Me.indNotificaCondutorField
        End Get
        Set
            Me.indNotificaCondutorField = value
            Me.RaisePropertyChanged("indNotificaCondutor")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=13)>  _
    Public Property indRecolhimento() As String
        Get
            Return Me.indRecolhimentoField
        End Get
        Set
            Me.indRecolhimentoField = value
            Me.RaisePropertyChanged("indRecolhimento")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=14)>  _
    Public Property indRequerDthCessacao() As String
        Get
            Return Me.indRequerDthCessacaoField
        End Get
        Set
            Me.indRequerDthCessacaoField = value
            Me.RaisePropertyChanged("indRequerDthCessacao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=15)>  _
    Public Property indRespostaAutomatica() As String
        Get
            Return Me.indRespostaAutomaticaField
        End Get
        Set
            Me.indRespostaAutomaticaField = value
            Me.RaisePropertyChanged("indRespostaAutomatica")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     IsNullable:=True, Order:=16)>  _
    Public Property lstSeqInfMedPsi() As Nullable(Of Integer)()
        Get
            ' Returns the array instance itself. Changing one of its elements alters this object's
            ' data without any PropertyChanged event.
            Return Me.lstSeqInfMedPsiField
        End Get
        Set
            ' Only replacing the whole array, including with Nothing, raises notification. A
            ' Nothing array writes no lstSeqInfMedPsi elements at all.
            Me.lstSeqInfMedPsiField = value
            Me.RaisePropertyChanged("lstSeqInfMedPsi")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=17)>  _
    Public Property mensagemPergunta() As String
        Get
            Return Me.mensagemPerguntaField
        End Get
        Set
            Me.mensagemPerguntaField = value
            Me.RaisePropertyChanged("mensagemPergunta")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=18)>  _
    Public Property mensagemStatus() As String
        Get
            Return Me.mensagemStatusField
        End Get
        Set
            Me.mensagemStatusField = value
            Me.RaisePropertyChanged("mensagemStatus")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=19)>  _
    Public Property nroIntDocExterno() As Integer
        Get
            Return Me.nroIntDocExternoField
        End Get
        Set
            ' Like every value member with a flag, this keeps its value even when
            ' nroIntDocExternoSpecified is False; the flag affects only what is serialized.
            Me.nroIntDocExternoField = value
            Me.RaisePropertyChanged("nroIntDocExterno")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=20)>  _
    Public Property nroIntOrigemMedAdm() As Integer
        Get
            Return Me.nroIntOrigemMedAdmField
        End Get
        Set
            Me.nroIntOrigemMedAdmField = value
            Me.RaisePropertyChanged("nroIntOrigemMedAdm")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=21)>  _
    Public Property nroIntPenaCnh() As Integer
        Get
            Return Me.nroIntPenaCnhField
        End Get
        Set
            ' The three penalty numbers are not checked against each other; each setter stores
            ' whatever Integer it receives.
            Me.nroIntPenaCnhField = value
            Me.RaisePropertyChanged("nroIntPenaCnh")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=22)>  _
    Public Property nroIntPenaCnhDet() As Integer
        Get
            Return Me.nroIntPenaCnhDetField
        End Get
        Set
            Me.nroIntPenaCnhDetField = value
            Me.RaisePropertyChanged("nroIntPenaCnhDet")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=23)>  _
    Public Property nroIntPenaCnhJud() As Integer
        Get
            Return Me.nroIntPenaCnhJudField
        End Get
        Set
            Me.nroIntPenaCnhJudField = value
            Me.RaisePropertyChanged("nroIntPenaCnhJud")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=24)>  _
    Public Property nroIntProcPenlManual() As Integer
        Get
            Return Me.nroIntProcPenlManualField
        End Get
        Set
            Me.nroIntProcPenlManualField = value
            Me.RaisePropertyChanged("nroIntProcPenlManual")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=25)>  _
    Public Property nroProcJudicial() As String
        Get
            Return Me.nroProcJudicialField
        End Get
        Set
            Me.nroProcJudicialField = value
            Me.RaisePropertyChanged("nroProcJudicial")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=26)>  _
    Public Property observacao() As String
        Get
            Return Me.observacaoField
        End Get
        Set
            Me.observacaoField = value
            Me.RaisePropertyChanged("observacao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=27)>  _
    Public Property origemMedidaAdmED() As origemMedidaAdmED
        Get
            Return Me.origemMedidaAdmEDField
        End Get
        Set
            Me.origemMedidaAdmEDField = value
            Me.RaisePropertyChanged("origemMedidaAdmED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=28)>  _
    Public Property penaCnhCalmetecED() As penaCnhED
        Get
            Return Me.penaCnhCalmetecEDField
        End Get
        Set
            ' Each of the three penaCnhED properties keeps its own reference; assigning one object
            ' to two of them makes both properties point to the same instance.
            Me.penaCnhCalmetecEDField = value
            Me.RaisePropertyChanged("penaCnhCalmetecED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=29)>  _
    Public Property penaCnhJudicialED() As penaCnhED
        Get
            Return Me.penaCnhJudicialEDField
        End Get
        Set
            Me.penaCnhJudicialEDField = value
            Me.RaisePropertyChanged("penaCnhJudicialED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=30)>  _
    Public Property penaCnhResultante() As penaCnhED
        Get
            Return Me.penaCnhResultanteField
        End Get
        Set
            Me.penaCnhResultanteField = value
            Me.RaisePropertyChanged("penaCnhResultante")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=31)>  _
    Public Property processoPenalidadeED() As processoPenalidadeED
        Get
            Return Me.processoPenalidadeEDField
        End Get
        Set
            ' Stores the reference without copying it, so the caller and this object share one
            ' processoPenalidadeED instance.
            Me.processoPenalidadeEDField = value
            Me.RaisePropertyChanged("processoPenalidadeED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=32)>  _
    Public Property samdInfMedPsi() As Integer
        Get
            Return Me.samdInfMedPsiField
        End Get
        Set
            Me.samdInfMedPsiField = value
            Me.RaisePropertyChanged("samdInfMedPsi")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=33)>  _
    Public Property tpSituacao() As Short
        Get
            Return Me.tpSituacaoField
        End Get
        Set
            ' tpSituacao is stored as given; nothing here restricts it to particular codes.
            Me.tpSituacaoField = value
            Me.RaisePropertyChanged("tpSituacao")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=34)>  _
    Public Property ufOrigem() As String
        Get
            Return Me.ufOrigemField
        End Get
        Set
            ' The last setter in Order sequence; its notification name "ufOrigem" follows the same
            ' exact-match rule as the others.
            Me.ufOrigemField = value
            Me.RaisePropertyChanged("ufOrigem")
        End Set
    End Property

    ''' <summary>
    ''' Declaring the event makes VB create a hidden backing field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The single funnel for every setter's notification. Being Protected, it also lets derived
    ''' classes raise the event for extra members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)

        ' Copying the delegate into a local means a handler removed on another thread between the
        ' check and the call cannot cause a Nothing invocation.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent

        ' Is binds tighter than Not, so this reads Not (propertyChanged Is Nothing). With no
        ' subscribers, nothing is raised and no event args are allocated.
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers receive this instance as sender and the property name string, so one
            ' handler can serve many properties by switching on the name.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class documentoExternoED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Short, with range -32768 to 32767, paired with a Specified flag, following the same
    ''' omit-unless-flagged rule as the outer class.
    ''' </summary>
    Private codGddTipoProtocoloField As Short

    Private codGddTipoProtocoloFieldSpecified As Boolean

    ''' <summary>
    ''' Independent of processoPenalidadeManualED.dadosSessao; a caller that wants both to carry the
    ''' same session must assign both.
    ''' </summary>
    Private dadosSessaoField As sessionED

    Private descricaoFatoField As String

    Private descricaoOrigemField As String

    ''' <summary>
    ''' The three Date members of this class each default to DateTime.MinValue and are sent only
    ''' when their own Specified flag is True.
    ''' </summary>
    Private dtImposicaoField As Date

    Private dtImposicaoFieldSpecified As Boolean

    Private dthDocField As Date

    Private dthDocFieldSpecified As Boolean

    Private dthNovaDocField As Date

    Private dthNovaDocFieldSpecified As Boolean

    ''' <summary>
    ''' nomeDocto, nroDoc and nroProcesso are free strings; a Nothing value drops the element, and
    ''' no format is checked here.
    ''' </summary>
    Private nomeDoctoField As String

    Private nroDocField As String

    ''' <summary>
    ''' Independent of the same-named member on the outer class; setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Private nroIntDocExternoField As Integer

    Private nroIntDocExternoFieldSpecified As Boolean

    Private nroIntTpDocExternoField As Integer

    Private nroIntTpDocExternoFieldSpecified As Boolean

    Private nroIntVaraField As Integer

    Private nroIntVaraFieldSpecified As Boolean

    Private nroProcessoField As String

    ''' <summary>
    ''' A Long, so protocol numbers above 2,147,483,647 fit here although they would overflow the
    ''' Integer members.
    ''' </summary>
    Private nroProtocoloField As Long

    Private nroProtocoloFieldSpecified As Boolean

    ''' <summary>
    ''' A nested reference type written as its own element when not Nothing.
    ''' </summary>
    Private tipoDocumentoExternoEDField As tipoDocumentoExternoED

    Private tpDoctoEfeitoSuspensivoField As Short

    Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean

    ''' <summary>
    ''' varaED is a reference, while nroIntVara is a separate Integer with its own flag; nothing
    ''' links the two.
    ''' </summary>
    Private varaEDField As varaED

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=0)>  _
    Public Property codGddTipoProtocolo() As Short
        Get
            Return Me.codGddTipoProtocoloField
        End Get
        Set
            Me.codGddTipoProtocoloField = value
            ' Same store-then-notify order as in processoPenalidadeManualED, for the same reason.
            Me.RaisePropertyChanged("codGddTipoProtocolo")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codGddTipoProtocoloSpecified() As Boolean
        Get
            Return Me.codGddTipoProtocoloFieldSpecified
        End Get
        Set
            Me.codGddTipoProtocoloFieldSpecified = value
            Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=1)>  _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=2)>  _
    Public Property descricaoFato() As String
        Get
            Return Me.descricaoFatoField
        End Get
        Set
            Me.descricaoFatoField = value
            Me.RaisePropertyChanged("descricaoFato")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=3)>  _
    Public Property descricaoOrigem() As String
        Get
            Return Me.descricaoOrigemField
        End Get
        Set
            Me.descricaoOrigemField = value
            Me.RaisePropertyChanged("descricaoOrigem")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=4)>  _
    Public Property dtImposicao() As Date
        Get
            Return Me.dtImposicaoField
        End Get
        Set
            ' Setting dtImposicao without dtImposicaoSpecified = True leaves the element out of
            ' the request.
            Me.dtImposicaoField = value
            Me.RaisePropertyChanged("dtImposicao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtImposicaoSpecified() As Boolean
        Get
            Return Me.dtImposicaoFieldSpecified
        End Get
        Set
            Me.dtImposicaoFieldSpecified = value
            Me.RaisePropertyChanged("dtImposicaoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=5)>  _
    Public Property dthDoc() As Date
        Get
            Return Me.dthDocField
        End Get
        Set
            Me.dthDocField = value
            Me.RaisePropertyChanged("dthDoc")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=6)>  _
    Public Property dthNovaDoc() As Date
        Get
            Return Me.dthNovaDocField
        End Get
        Set
            Me.dthNovaDocField = value
            Me.RaisePropertyChanged("dthNovaDoc")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=7)>  _
    Public Property nomeDocto() As String
        Get
            Return Me.nomeDoctoField
        End Get
        Set
            Me.nomeDoctoField = value
            Me.RaisePropertyChanged("nomeDocto")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=8)>  _
    Public Property nroDoc() As String
        Get
            Return Me.nroDocField
        End Get
        Set
            Me.nroDocField = value
            Me.RaisePropertyChanged("nroDoc")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=9)>  _
    Public Property nroIntDocExterno() As Integer
        Get
            Return Me.nroIntDocExternoField
        End Get
        Set
            Me.nroIntDocExternoField = value
            Me.RaisePropertyChanged("nroIntDocExterno")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=10)>  _
    Public Property nroIntTpDocExterno() As Integer
        Get
            Return Me.nroIntTpDocExternoField
        End Get
        Set
            Me.nroIntTpDocExternoField = value
            Me.RaisePropertyChanged("nroIntTpDocExterno")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=11)>  _
    Public Property nroIntVara() As Integer
        Get
            Return Me.nroIntVaraField
        End Get
        Set
            Me.nroIntVaraField = value
            Me.RaisePropertyChanged("nroIntVara")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=12)>  _
    Public Property nroProcesso() As String
        Get
            Return Me.nroProcessoField
        End Get
        Set
            Me.nroProcessoField = value
            Me.RaisePropertyChanged("nroProcesso")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=13)>  _
    Public Property nroProtocolo() As Long
        Get
            Return Me.nroProtocoloField
        End Get
        Set
            ' A value such as 5,000,000,000 survives here, whereas it would overflow Integer.
            Me.nroProtocoloField = value
            Me.RaisePropertyChanged("nroProtocolo")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=14)>  _
    Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
        Get
            Return Me.tipoDocumentoExternoEDField
        End Get
        Set
            Me.tipoDocumentoExternoEDField = value
            Me.RaisePropertyChanged("tipoDocumentoExternoED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=15)>  _
    Public Property tpDoctoEfeitoSuspensivo() As Short
        Get
            Return Me.tpDoctoEfeitoSuspensivoField
        End Get
        Set
            Me.tpDoctoEfeitoSuspensivoField = value
            Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified,  _
     Order:=16)>  _
    Public Property varaED() As varaED
        Get
            Return Me.varaEDField
        End Get
        Set
            ' The last element, with Order 16; each class numbers its own elements from 0.
            Me.varaEDField = value
            Me.RaisePropertyChanged("varaED")
        End Set
    End Property

    ''' <summary>
    ''' Each class declares its own event, so listeners on a processoPenalidadeManualED instance
    ''' hear nothing when its nested documentoExternoED changes a property.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Works like the method in the class above; it is repeated because the two classes share no
    ''' base type besides Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Is binds tighter than Not, so the call is skipped when no handler is attached.
        If (Not (propertyChanged) Is Nothing) Then
            ' A new PropertyChangedEventArgs is created on each raise.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
