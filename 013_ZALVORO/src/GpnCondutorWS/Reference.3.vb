' Defines two XML-serializable data classes, processoPenalidadeManualED and documentoExternoED.
' Each public property wraps one private field, and XmlSerializer reads and writes these
' properties as unqualified child elements in the sequence set by each Order value. Every property
' setter stores the value and then raises PropertyChanged with the property's name, so bound
' listeners see each assignment. Every value-type property has an XxxSpecified Boolean that is not
' itself serialized; the serializer writes the element only while that flag is True, and sets it
' to True when the element is read. processoPenalidadeManualED nests a documentoExternoED through
' its documentoExternoED property, so serializing the outer object writes the inner one as a child
' element, and Option Strict Off lets narrowing assignments compile, deferring range checks to run
' time.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCondutorWS
    
    ''' <summary>
    ''' Holds one processoPenalidadeManualED record as a flat set of scalar, string, array and
    ''' nested-object properties for XML exchange. XmlType maps the class to a complex type of the
    ''' same name in the namespace given there. Serializable also permits runtime serialization of
    ''' its fields, and DebuggerStepThrough makes the debugger step over its members rather than
    ''' into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadeManualED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for codGddTpBenefPrev. As a Short it holds only -32768 to 32767, and its
        ''' default 0 cannot be told apart from a sent 0 except through the paired Specified flag.
        ''' </summary>
        Private codGddTpBenefPrevField As Short
        
        ''' <summary>
        ''' Starts False on every new instance, so the element is left out of the XML until a caller
        ''' sets codGddTpBenefPrevSpecified, even if codGddTpBenefPrev was assigned.
        ''' </summary>
        Private codGddTpBenefPrevFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only Long field in this class, so codProcessoPenalidade accepts values beyond the
        ''' Integer range, such as 3000000000. Assigning that to one of the Integer fields here
        ''' would raise OverflowException.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type fields such as this one have no Specified flag. Nothing means the element
        ''' is omitted, and an empty string is written as an empty element and read back as an empty
        ''' string.
        ''' </summary>
        Private confirmaField As String
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds the nested documentoExternoED object defined below. Its nroIntDocExterno and
        ''' dadosSessao are separate from the same-named members of this class, and nothing here
        ''' keeps them equal.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' Defaults to Date.MinValue. XmlSerializer writes Date values as xs:dateTime, so the Kind
        ''' of the assigned value decides whether a time-zone offset, a Z suffix or no zone appears
        ''' in the XML.
        ''' </summary>
        Private dthCessacaoField As Date
        
        Private dthCessacaoFieldSpecified As Boolean
        
        Private dthConcessaoField As Date
        
        Private dthConcessaoFieldSpecified As Boolean
        
        Private emailRespostaField As String
        
        ''' <summary>
        ''' A False here and an absent element look the same to readers of the property; only
        ''' exibirPreviewNotificacaoFieldSpecified tells them apart.
        ''' </summary>
        Private exibirPreviewNotificacaoField As Boolean
        
        Private exibirPreviewNotificacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind fields are plain strings with no length or value check anywhere in this class,
        ''' so any text, including Nothing, is stored and sent as given.
        ''' </summary>
        Private indImpedCondutorField As String
        
        Private indJuntaMedicaField As String
        
        Private indNotificaCondutorField As String
        
        Private indRecolhimentoField As String
        
        Private indRequerDthCessacaoField As String
        
        Private indRespostaAutomaticaField As String
        
        ''' <summary>
        ''' An array of nullable integers, so individual entries can be Nothing as well as the array
        ''' itself; lstSeqInfMedPsi shows how each case is written.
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
        
        ''' <summary>
        ''' The nested object references in this group are stored as given, and Nothing for any of
        ''' them leaves its element out of the XML.
        ''' </summary>
        Private origemMedidaAdmEDField As origemMedidaAdmED
        
        Private penaCnhCalmetecEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private penaCnhResultanteField As penaCnhED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' An Integer paired with samdInfMedPsiFieldSpecified like the other numeric fields.
        ''' Nothing in this class links it to the lstSeqInfMedPsi array.
        ''' </summary>
        Private samdInfMedPsiField As Integer
        
        Private samdInfMedPsiFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short like codGddTpBenefPrevField, so the same -32768 to 32767 range and the same
        ''' run-time overflow rule apply on assignment.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        Private ufOrigemField As String
        
        ''' <summary>
        ''' Order values 0 to 34 fix the element sequence in the XML. XmlSerializer requires Order
        ''' on every serialized member once any member uses it, so a new element needs its own Order
        ''' number, and renumbering changes the expected sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpBenefPrev() As Short
            Get
                ' Returns the stored value whether or not codGddTpBenefPrevSpecified is True. A
                ' caller reading 0 must check the flag to know whether a value was ever sent or
                ' received.
                Return Me.codGddTpBenefPrevField
            End Get
            Set
                ' With Option Strict Off an Integer can be assigned here without a cast. The
                ' implicit narrowing is checked at run time, so assigning 40000 throws
                ' OverflowException before the field is written.
                Me.codGddTpBenefPrevField = value
                ' Raised after the field is written, so handlers already see the new value. It
                ' fires on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("codGddTpBenefPrev")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by the Specified naming
        ''' pattern, uses it to decide whether codGddTpBenefPrev is written, and sets it to True
        ''' when that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpBenefPrevSpecified() As Boolean
            Get
                Return Me.codGddTpBenefPrevFieldSpecified
            End Get
            Set
                ' Setting the value alone never sets this flag. Callers must set both, in either
                ' order, before serializing, or the element is silently dropped.
                Me.codGddTpBenefPrevFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpBenefPrevSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same Specified pattern as codGddTpBenefPrev: the Long value is sent only
        ''' while codProcessoPenalidadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Written at position 2, between codProcessoPenalidade and confirma, and only while
        ''' codTpProcPenlSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written right after codTpProcPenl whenever it is not Nothing; strings have no Specified
        ''' flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Assigning an object stores the reference, so later changes inside that sessionED are
        ''' serialized with this object. Those changes raise no PropertyChanged here, because only
        ''' reassigning this property fires the event.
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
        ''' Serialized as one child element that contains the documentoExternoED properties in that
        ''' class's own Order sequence. Nothing omits the whole block.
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
        ''' For example, a Date assigned here with dthCessacaoSpecified left False is not sent at
        ''' all. After the flag is set to True, the same value is written as an xs:dateTime element.
        ''' </summary>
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
        ''' Also raises its own PropertyChanged, so a listener can react separately to the date
        ''' changing and to the date being switched on or off for serialization.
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
        ''' Independent of dthCessacao: each date has its own Specified flag, and nothing in this
        ''' class compares the two.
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
        
        ''' <summary>
        ''' A free-text string with no format check in this class; it is written exactly as stored.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written as true or false in the XML. This Boolean needs
        ''' exibirPreviewNotificacaoSpecified set, or even a True value is not sent.
        ''' </summary>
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
        ''' The ind properties in this run carry free text with no check on length or content, and
        ''' each occupies a fixed position from Order 10 to 15.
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
        ''' With no XmlArray wrapper, each entry becomes its own sibling element named
        ''' lstSeqInfMedPsi, and IsNullable writes a Nothing entry as an element marked xsi:nil. For
        ''' example, {1, Nothing, 3} is written as three elements, the second one nil, and reading
        ''' them back yields the same three entries. A Nothing array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property lstSeqInfMedPsi() As System.Nullable(Of Integer)()
            Get
                Return Me.lstSeqInfMedPsiField
            End Get
            Set
                ' Stores the array reference itself, so changing entries of that array afterwards
                ' alters what this object serializes without raising PropertyChanged.
                Me.lstSeqInfMedPsiField = value
                Me.RaisePropertyChanged("lstSeqInfMedPsi")
            End Set
        End Property
        
        ''' <summary>
        ''' mensagemPergunta and mensagemStatus are plain string elements at positions 17 and 18,
        ''' omitted when Nothing.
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
        ''' Shares its name with documentoExternoED.nroIntDocExterno but is a separate value;
        ''' setting one does not update the other.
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
        
        ''' <summary>
        ''' Must be True for nroIntDocExterno to appear between mensagemStatus and
        ''' nroIntOrigemMedAdm in the output.
        ''' </summary>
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
        ''' An Integer with a Specified flag. With Option Strict Off, a Long above 2147483647
        ''' assigned here throws OverflowException.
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
        ''' nroIntPenaCnh, nroIntPenaCnhDet and nroIntPenaCnhJud are three separate Integer slots
        ''' with separate Specified flags, so any subset of them may be sent.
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
        ''' Sent only while nroIntProcPenlManualSpecified is True, like every numeric member of this
        ''' class.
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
        ''' A string, unlike the numeric nro properties, so leading zeros and separators in the text
        ''' are kept exactly as given.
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
        
        ''' <summary>
        ''' Free text with no length limit in this class; Nothing omits the element.
        ''' </summary>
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
        ''' A nested object written as a child element; Nothing omits it. Reassigning it raises
        ''' PropertyChanged, but edits inside the object do not.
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
        ''' are separate references. XmlSerializer does not preserve shared references. One instance
        ''' assigned to two of them is written twice, and reading back yields two distinct objects.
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
        ''' Another nested object; when present, the serializer writes its full content at position
        ''' 31.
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
        ''' An Integer sent only with samdInfMedPsiSpecified set to True.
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
        ''' A Short with a Specified flag. The same OverflowException rule as codGddTpBenefPrev
        ''' applies to out-of-range assignments, such as 32768.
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
        ''' The last element of the sequence, so a member added after it would take Order 35.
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
        ''' Implements INotifyPropertyChanged. Subscribers receive this instance as sender and a
        ''' property name that matches the property's own name, including the Specified names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the same event for its own properties. It does
        ''' no comparison or validation and only forwards the name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters run by XmlSerializer
            ' on a freshly created object during reading notify no one. Handlers run synchronously
            ' before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one documentoExternoED record, used on its own or nested in
    ''' processoPenalidadeManualED. It follows the same field, Specified-flag and PropertyChanged
    ''' pattern as the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short, so under Option Strict Off an assignment outside -32768 to 32767 raises
        ''' OverflowException at run time.
        ''' </summary>
        Private codGddTipoProtocoloField As Short
        
        Private codGddTipoProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' A separate session reference from the one on processoPenalidadeManualED. The two may
        ''' point to the same object or to different ones, and XmlSerializer writes each in full.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoFatoField As String
        
        Private descricaoOrigemField As String
        
        ''' <summary>
        ''' dtImposicao, dthDoc and dthNovaDoc each default to Date.MinValue and are sent only when
        ''' their own Specified flag is True.
        ''' </summary>
        Private dtImposicaoField As Date
        
        Private dtImposicaoFieldSpecified As Boolean
        
        Private dthDocField As Date
        
        Private dthDocFieldSpecified As Boolean
        
        Private dthNovaDocField As Date
        
        Private dthNovaDocFieldSpecified As Boolean
        
        Private nomeDoctoField As String
        
        Private nroDocField As String
        
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        Private nroIntTpDocExternoField As Integer
        
        Private nroIntTpDocExternoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private nroProcessoField As String
        
        ''' <summary>
        ''' The only Long field here, so nroProtocolo accepts values larger than 2147483647.
        ''' </summary>
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested references are kept as assigned; Nothing omits the element.
        ''' </summary>
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED
        
        Private tpDoctoEfeitoSuspensivoField As Short
        
        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean
        
        Private varaEDField As varaED
        
        ''' <summary>
        ''' Order restarts at 0 because sequence is per type; these numbers only order elements
        ''' inside a documentoExternoED element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set alongside codGddTipoProtocolo, since the setter of the value never sets it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written at position 1 as a full nested element when not Nothing.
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
        
        ''' <summary>
        ''' For example, with dtImposicaoSpecified True and a Date of Kind Utc, the element carries
        ''' a Z suffix; with Kind Local it carries the machine's offset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set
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
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthDoc and dthNovaDoc are stored and flagged separately, and nothing here orders or
        ''' compares them.
        ''' </summary>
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
        
        ''' <summary>
        ''' nomeDocto and nroDoc are plain strings written as given, with no Specified flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Matches the name of processoPenalidadeManualED.nroIntDocExterno, but the two values are
        ''' kept separately and never synchronized here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' Sent only while nroIntTpDocExternoSpecified is True. It is stored apart from
        ''' tipoDocumentoExternoED, and neither fills the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' nroIntVara and varaED are stored separately; setting one does not fill or check the
        ''' other.
        ''' </summary>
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
        
        ''' <summary>
        ''' A string, while nroProtocolo is a Long; the two are separate fields.
        ''' </summary>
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
        
        ''' <summary>
        ''' With nroProtocoloSpecified False, this Long is not written even when nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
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
        
        ''' <summary>
        ''' A nested object at position 14, written in full when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short with a Specified flag, so the same range and overflow rule apply as for
        ''' codGddTipoProtocolo.
        ''' </summary>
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
        
        ''' <summary>
        ''' The last element, at Order 16; a member added after it would take Order 17.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event contract as in processoPenalidadeManualED. A listener on an outer object is
        ''' not told of changes inside its nested documentoExternoED, which raises the event only on
        ''' its own instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Forwards the given name unchanged, so callers must pass the exact property name for
        ''' bindings to match.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
