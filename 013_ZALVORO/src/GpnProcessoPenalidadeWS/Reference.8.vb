' Maps two XML message types for a penalty-process web service onto VB classes, so that
' XmlSerializer can turn them into SOAP payload elements and back. processoPenalidadeManualED is
' the outer record. Its origemMedidaAdmED property nests the second class, and other properties
' nest types declared elsewhere. Both classes use the same scheme: a private field stores each
' property's value, a public property exposes it, and every setter stores the value and then
' raises PropertyChanged. Every value-typed element has a Boolean XxxSpecified companion, and the
' serializer reads that companion to decide whether the element is written at all.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the complex type itself. Because each property's element
    ''' uses Form Unqualified, the child elements are written without a namespace. A receiver that
    ''' expects namespace-qualified children would not match them. DebuggerStepThrough makes the
    ''' debugger step over these accessors, so set breakpoints in calling code instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadeManualED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short maps to xs:short, so values outside -32768 to 32767 cannot be assigned here. It is
        ''' written only when codGddTpBenefPrevSpecified is True. Otherwise the zero default and a
        ''' real zero look the same on the wire, because the element is simply absent.
        ''' </summary>
        Private codGddTpBenefPrevField As Short
        
        ''' <summary>
        ''' This flag starts as False, like every Specified field in both classes. A freshly
        ''' constructed object therefore sends none of its value-typed elements until the caller
        ''' sets each matching flag.
        ''' </summary>
        Private codGddTpBenefPrevFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long maps to xs:long. This is the only 64-bit key in the class, while the other nroInt
        ''' numbers are Integer (xs:int).
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String properties have no Specified companion. A Nothing value leaves the element
        ''' out, while an empty string still writes an empty element. The receiver can tell these
        ''' two cases apart.
        ''' </summary>
        Private confirmaField As String
        
        ''' <summary>
        ''' sessionED holds session data for the call, and origemMedidaAdmED carries a field of the
        ''' same type. Nothing here keeps the two instances in sync or requires them to be the same
        ''' object.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' Date has no null state. An unset value is Date.MinValue, which is why the companion flag
        ''' rather than the value itself controls whether dthCessacao is emitted.
        ''' </summary>
        Private dthCessacaoField As Date
        
        Private dthCessacaoFieldSpecified As Boolean
        
        Private dthConcessaoField As Date
        
        Private dthConcessaoFieldSpecified As Boolean
        
        Private emailRespostaField As String
        
        ''' <summary>
        ''' A Boolean with a Specified flag allows three states on the wire: absent, false, or true.
        ''' False alone does not remove the element once exibirPreviewNotificacaoSpecified is True.
        ''' </summary>
        Private exibirPreviewNotificacaoField As Boolean
        
        Private exibirPreviewNotificacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* fields are plain strings. No allowed values or length limits are checked here,
        ''' so any text set by the caller is sent unchanged.
        ''' </summary>
        Private indImpedCondutorField As String
        
        Private indJuntaMedicaField As String
        
        Private indNotificaCondutorField As String
        
        Private indRecolhimentoField As String
        
        Private indRequerDthCessacaoField As String
        
        Private indRespostaAutomaticaField As String
        
        ''' <summary>
        ''' An array of nullable integers lets a single list hold both numbers and explicit nil
        ''' entries. See the property with Order 16 for how each item is written.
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
        
        Private origemMedidaAdmEDField As origemMedidaAdmED
        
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
        ''' Each Order value fixes this element's position in the xs:sequence, from 0 up to 34 in
        ''' this class. XmlSerializer requires that, once one member uses Order, every serialized
        ''' member of the type does too. A new property must therefore get its own Order value, and
        ''' renumbering changes the element order the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpBenefPrev() As Short
            Get
                Return Me.codGddTpBenefPrevField
            End Get
            Set
                ' The value is stored before the event fires, so a PropertyChanged handler that
                ' reads codGddTpBenefPrev already sees the new value. The event fires even when
                ' the new value equals the old one.
                Me.codGddTpBenefPrevField = value
                ' Assigning the value does not set codGddTpBenefPrevSpecified. For example,
                ' codGddTpBenefPrev = 5 alone produces no element, and the element only appears
                ' after codGddTpBenefPrevSpecified = True is also set.
                Me.RaisePropertyChanged("codGddTpBenefPrev")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore stops the flag from becoming an element of its own. XmlSerializer still finds
        ''' it by the name pattern property name plus "Specified" and checks it before writing the
        ''' sibling element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpBenefPrevSpecified() As Boolean
            Get
                Return Me.codGddTpBenefPrevFieldSpecified
            End Get
            Set
                ' During deserialization XmlSerializer sets this to True when the element is
                ' present. Handlers attached to a deserialized object will not see those events,
                ' since they are raised before any handler could subscribe.
                Me.codGddTpBenefPrevFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpBenefPrevSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' The same store-then-notify order applies here as in every setter in both
                ' classes. The event's property name is a literal string, so renaming the property
                ' without updating that string would notify listeners about a name that no longer
                ' exists.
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
                ' Only the reference is stored. Later changes made inside the sessionED object do
                ' not raise PropertyChanged on this object, and two parents can share the same
                ' instance.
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
                Me.dthCessacaoField = value
                Me.RaisePropertyChanged("dthCessacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this False is the only way to omit dthCessacao. Assigning Nothing to a Date in
        ''' VB stores Date.MinValue, which would still be sent if the flag were True.
        ''' </summary>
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
        
        ''' <summary>
        ''' dthConcessao is serialized the same way as dthCessacao, with Order 7 right after it. No
        ''' ordering between the two dates is enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthConcessao() As Date
            Get
                Return Me.dthConcessaoField
            End Get
            Set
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
                Me.exibirPreviewNotificacaoField = value
                Me.RaisePropertyChanged("exibirPreviewNotificacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting exibirPreviewNotificacao = False with this flag True writes an explicit false.
        ''' Leaving the flag False omits the element whatever the value is.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each ind* value is written as element text exactly as set. Nothing is trimmed or
        ''' converted, and the case of the letters is kept.
        ''' </summary>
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
        ''' XmlElement on an array writes one repeated lstSeqInfMedPsi element per item, with no
        ''' wrapper element. IsNullable makes a Nothing item appear as an element with
        ''' xsi:nil="true". For example, {1, Nothing, 4} produces three elements, the middle one
        ''' nil. A Nothing array produces no elements, and an empty array produces none as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property lstSeqInfMedPsi() As Nullable(Of Integer)()
            Get
                Return Me.lstSeqInfMedPsiField
            End Get
            Set
                ' Only the array reference is stored. Replacing an item inside the existing array
                ' raises no event, so listeners are told only when a new array is assigned.
                Me.lstSeqInfMedPsiField = value
                Me.RaisePropertyChanged("lstSeqInfMedPsi")
            End Set
        End Property
        
        ''' <summary>
        ''' mensagemPergunta and mensagemStatus sit at Orders 17 and 18, between the list and the
        ''' numeric keys. Their position in the sequence depends on these numbers, not on the order
        ''' the fields are declared.
        ''' </summary>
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
        
        ''' <summary>
        ''' nroIntDocExterno is an Integer (xs:int). It is sent only when nroIntDocExternoSpecified
        ''' is True, so zero is never sent implicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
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
        
        ''' <summary>
        ''' nroIntOrigemMedAdm appears here and again inside origemMedidaAdmED. Each copy has its
        ''' own Specified flag, and nothing makes the two numbers agree.
        ''' </summary>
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
        
        ''' <summary>
        ''' The three nroIntPenaCnh* numbers (Orders 21 to 23) each carry their own Specified flag.
        ''' Any combination of them can be sent or left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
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
        
        ''' <summary>
        ''' nroIntProcPenlManual follows the same value-plus-flag rule. Setting it without
        ''' nroIntProcPenlManualSpecified = True leaves it off the wire.
        ''' </summary>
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
        
        ''' <summary>
        ''' nroProcJudicial is a String, so Nothing omits it. No format is checked before it is
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroProcJudicial() As String
            Get
                Return Me.nroProcJudicialField
            End Get
            Set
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
        ''' This nests a full origemMedidaAdmED element, with its own child sequence starting again
        ''' at Order 0, inside this record at position 27. Nothing omits the whole nested element.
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
        ''' penaCnhCalmetecED, penaCnhJudicialED and penaCnhResultante share the type penaCnhED but
        ''' are separate elements. Each can be Nothing on its own and is then left out. Nothing here
        ''' ties them to nroIntPenaCnhDet, nroIntPenaCnhJud or nroIntPenaCnh.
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
        
        ''' <summary>
        ''' processoPenalidadeED is another nested complex element. Its shape comes from that class,
        ''' and here it is only held and serialized at Order 31.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' samdInfMedPsi is a single Integer, separate from the lstSeqInfMedPsi list. Setting one
        ''' does not touch the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property samdInfMedPsi() As Integer
            Get
                Return Me.samdInfMedPsiField
            End Get
            Set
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
        
        ''' <summary>
        ''' tpSituacao is a Short with a Specified flag. For example, tpSituacao = 3 with
        ''' tpSituacaoSpecified = True writes &lt;tpSituacao&gt;3&lt;/tpSituacao&gt;, and with the
        ''' flag False it writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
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
        
        ''' <summary>
        ''' ufOrigem has the highest Order (34), so it is always the last child element written for
        ''' this class when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property ufOrigem() As String
            Get
                Return Me.ufOrigemField
            End Get
            Set
                Me.ufOrigemField = value
                Me.RaisePropertyChanged("ufOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' One event covers every property. Listeners tell the properties apart by
        ''' PropertyChangedEventArgs.PropertyName, which matches the property's name exactly,
        ''' including the XxxSpecified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters raise the event through this method, and Protected lets a derived class raise it
        ''' as well. RaiseEvent does nothing when no handler is attached. Handlers run synchronously
        ''' on the setter's thread, after the field has already been assigned. If a handler throws,
        ''' the exception leaves the setter but the new value stays stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' origemMedidaAdmED uses the same namespace and serialization scheme as the outer class. It
    ''' can be serialized on its own or nested under processoPenalidadeManualED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class origemMedidaAdmED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' controlePropriedadesOrg is a nested complex element. A Nothing value leaves it out, and
        ''' it is the first child (Order 0) when present.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' descricao and indAtivo are free strings. indAtivo is not checked against any set of
        ''' values here.
        ''' </summary>
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' This flag pair works the same way as in the outer class. The number is sent only when
        ''' nroIntOrigemMedAdmSpecified is True.
        ''' </summary>
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering restarts at 0 in this type and runs to 4. The numbers only need to be
        ''' unique and ordered within this class.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this flag to True when a nroIntOrigemMedAdm element is read. An
        ''' incoming element with value 0 can therefore be told apart from an absent element.
        ''' </summary>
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
        
        ''' <summary>
        ''' This event is separate from the outer class's event. A change inside a nested
        ''' origemMedidaAdmED is not reported to the object that holds it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Events are raised the same way as in processoPenalidadeManualED: synchronously and after
        ''' the field is stored. Nothing happens if no listener is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
