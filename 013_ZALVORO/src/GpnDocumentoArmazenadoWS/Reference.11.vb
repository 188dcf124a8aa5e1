' Defines two data classes, processoPenalidadeManualED and motivoCancelamentoJulgamentoED, that
' XmlSerializer converts to XML elements and back. A caller fills the properties. Each setter
' stores the value and then calls its class's RaisePropertyChanged, which tells any
' PropertyChanged subscribers the property's name. When serializing, XmlSerializer writes members
' in their Order sequence and skips null references. It also skips any value-type member whose
' companion Specified flag is False, so such a value reaches the XML only after both the value and
' its flag are set, in either order. Option Strict On forbids implicit narrowing, so assigning a
' Long to one of the Integer properties needs an explicit conversion such as CInt.
Option Strict On
Option Explicit On

Imports System

Namespace GpnDocumentoArmazenadoWS
    
    ''' <summary>
    ''' The XmlType attribute puts this type's schema in its declared XML namespace. Every member
    ''' uses the Unqualified form, so the child elements are written without that namespace, and a
    ''' peer that matches on qualified names would miss them. DebuggerStepThrough makes the debugger
    ''' step over these accessors instead of into them. DesignerCategory("code") makes Visual Studio
    ''' open the file in the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadeManualED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short holds only -32768 to 32767. XML text outside that range makes deserialization
        ''' throw instead of wrapping. The value is written only while
        ''' codGddTpBenefPrevFieldSpecified is True.
        ''' </summary>
        Private codGddTpBenefPrevField As Short
        
        ''' <summary>
        ''' Starts False, so a new object omits the codGddTpBenefPrev element even if a value was
        ''' assigned. XmlSerializer sets this flag to True when it reads that element, which lets a
        ''' reader tell "sent as 0" apart from "not sent".
        ''' </summary>
        Private codGddTpBenefPrevFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long is 64-bit, so this code is not limited to the Integer range that the nro* fields
        ''' use. Switching it to Integer would make large incoming values fail to deserialize.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified partner. Nothing means the element is omitted on write,
        ''' and it stays Nothing when the element is absent on read.
        ''' </summary>
        Private confirmaField As String
        
        ''' <summary>
        ''' A nested object written as a child element containing its own members. Nothing omits it
        ''' entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' A Date defaults to DateTime.MinValue. If dthCessacaoFieldSpecified is set to True
        ''' without a real date, that minimum value is sent as an xs:dateTime.
        ''' </summary>
        Private dthCessacaoField As Date
        
        Private dthCessacaoFieldSpecified As Boolean
        
        Private dthConcessaoField As Date
        
        Private dthConcessaoFieldSpecified As Boolean
        
        Private emailRespostaField As String
        
        ''' <summary>
        ''' Paired with its own Specified flag, so "False" and "not sent" are different on the wire.
        ''' With the flag False, a value of True is still dropped.
        ''' </summary>
        Private exibirPreviewNotificacaoField As Boolean
        
        Private exibirPreviewNotificacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* strings carry whatever text the caller supplies. No format or allowed set of
        ''' values is checked here.
        ''' </summary>
        Private indImpedCondutorField As String
        
        Private indJuntaMedicaField As String
        
        Private indNotificaCondutorField As String
        
        Private indRecolhimentoField As String
        
        Private indRequerDthCessacaoField As String
        
        Private indRespostaAutomaticaField As String
        
        ''' <summary>
        ''' Each entry may be Nothing. The array itself may also be Nothing, which writes no
        ''' elements at all.
        ''' </summary>
        Private lstSeqInfMedPsiField() As System.Nullable(Of Integer)
        
        Private mensagemPerguntaField As String
        
        Private mensagemStatusField As String
        
        ''' <summary>
        ''' Like the other nro* Integer fields, it is sent only when its own Specified flag is True.
        ''' A value of 0 with the flag set is sent as 0.
        ''' </summary>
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
        ''' All three penaCnhED fields share one type and differ only in element name and Order.
        ''' Assigning an object to the wrong one still serializes without error.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private penaCnhResultanteField As penaCnhED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private samdInfMedPsiField As Integer
        
        Private samdInfMedPsiFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Highest Order in this class (34), so ufOrigem is the last child element written.
        ''' </summary>
        Private ufOrigemField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpBenefPrev() As Short
            Get
                ' Order 0 makes this the first child element. Once any member carries an Order,
                ' XmlSerializer requires all serialized members to carry distinct Order values. A
                ' newly added member therefore needs its own number, and renumbering changes the
                ' element sequence peers see.
                Return Me.codGddTpBenefPrevField
            End Get
            Set
                ' Assigns without comparing to the old value, so setting the same number again
                ' still raises PropertyChanged. It does not touch codGddTpBenefPrevSpecified. For
                ' example, setting codGddTpBenefPrev = 5 alone sends no element until
                ' codGddTpBenefPrevSpecified is also set to True.
                Me.codGddTpBenefPrevField = value
                Me.RaisePropertyChanged("codGddTpBenefPrev")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpBenefPrevSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to
                ' codGddTpBenefPrev purely through the name pattern member plus "Specified", so
                ' renaming either property breaks the link.
                Return Me.codGddTpBenefPrevFieldSpecified
            End Get
            Set
                Me.codGddTpBenefPrevFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpBenefPrevSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' Accepts any Long, including 0 and negatives. Nothing here checks the range; only
                ' the Specified flag decides whether it is written.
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
                ' Setting the flag also raises its own PropertyChanged notification, so a bound
                ' listener sees two events when a caller sets the value and then the flag.
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                ' Stored as assigned, with no validation. Like the other value setters, it leaves
                ' codTpProcPenlSpecified untouched.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property confirma() As String
            Get
                Return Me.confirmaField
            End Get
            Set
                ' Nothing passes straight through and later causes the confirma element to be
                ' omitted. An empty string is still written, as an empty element.
                Me.confirmaField = value
                Me.RaisePropertyChanged("confirma")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Only this setter raises an event for dadosSessao. Changes made inside the nested
                ' object after assignment raise nothing on this class, although they do appear in
                ' later serialized output.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                ' The documentoExternoED property shares its type's name. Inside this class, the
                ' name resolves to the property, so qualifying the type may be needed when adding
                ' code here.
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthCessacao() As Date
            Get
                Return Me.dthCessacaoField
            End Get
            Set
                ' A date assigned here is dropped from the XML unless dthCessacaoSpecified is
                ' True. Setting the date therefore needs the flag set as well before sending.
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
                ' When deserializing, XmlSerializer sets this flag only if a dthCessacao element
                ' was present. Otherwise dthCessacao keeps DateTime.MinValue and the flag stays
                ' False.
                Me.dthCessacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthCessacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthConcessaoSpecified() As Boolean
            Get
                Return Me.dthConcessaoFieldSpecified
            End Get
            Set
                ' Independent of dthCessacaoSpecified. Each date carries its own flag, so one can
                ' be sent without the other.
                Me.dthConcessaoFieldSpecified = value
                Me.RaisePropertyChanged("dthConcessaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property exibirPreviewNotificacao() As Boolean
            Get
                Return Me.exibirPreviewNotificacaoField
            End Get
            Set
                ' Because of the Specified pattern, exibirPreviewNotificacao = True with
                ' exibirPreviewNotificacaoSpecified = False produces no element. A reader then
                ' sees the flag False and the value False.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indImpedCondutor() As String
            Get
                Return Me.indImpedCondutorField
            End Get
            Set
                ' The setters for the ind* string properties store the text as is, including
                ' Nothing, which later omits the element.
                Me.indImpedCondutorField = value
                Me.RaisePropertyChanged("indImpedCondutor")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property lstSeqInfMedPsi() As System.Nullable(Of Integer)()
            Get
                ' Named XmlElement on an array gives a flat list. For example, {3, Nothing, 7}
                ' becomes three sibling lstSeqInfMedPsi elements with no wrapper, and the middle
                ' one is written with xsi:nil="true" because IsNullable is true.
                Return Me.lstSeqInfMedPsiField
            End Get
            Set
                ' Replacing the array raises PropertyChanged. Changing an entry inside the
                ' existing array does not, since no setter runs.
                Me.lstSeqInfMedPsiField = value
                Me.RaisePropertyChanged("lstSeqInfMedPsi")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                ' On read, an absent nroIntDocExterno element leaves this at 0 with
                ' nroIntDocExternoSpecified False. Code should check the flag rather than test for
                ' 0.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                ' nroIntPenaCnh, nroIntPenaCnhDet and nroIntPenaCnhJud each have their own
                ' Specified flag. Setting one does not affect the others.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroIntProcPenlManual() As Integer
            Get
                Return Me.nroIntProcPenlManualField
            End Get
            Set
                ' Written at Order 24, between the nroIntPenaCnh* numbers and the string
                ' nroProcJudicial.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroProcJudicial() As String
            Get
                Return Me.nroProcJudicialField
            End Get
            Set
                ' Held as a String, so any leading zeros or separators survive unchanged in the
                ' XML.
                Me.nroProcJudicialField = value
                Me.RaisePropertyChanged("nroProcJudicial")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                ' Written as the penaCnhCalmetecED element at Order 28. Nothing omits it,
                ' independently of the other two penaCnhED properties.
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property penaCnhResultante() As penaCnhED
            Get
                Return Me.penaCnhResultanteField
            End Get
            Set
                ' penaCnhResultante carries no ED suffix in its element name, unlike its two
                ' siblings. A peer must match this exact name.
                Me.penaCnhResultanteField = value
                Me.RaisePropertyChanged("penaCnhResultante")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property samdInfMedPsi() As Integer
            Get
                Return Me.samdInfMedPsiField
            End Get
            Set
                ' Sent only when samdInfMedPsiSpecified is True. It is separate from the
                ' lstSeqInfMedPsi array and has no link to it in this class.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' A Short, so the same range limit applies as for codGddTpBenefPrev. It is omitted
                ' unless tpSituacaoSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property ufOrigem() As String
            Get
                Return Me.ufOrigemField
            End Get
            Set
                ' The last setter of this class. Like the others, it stores the value and then
                ' notifies with the exact property name, which binding code uses to refresh that
                ' property.
                Me.ufOrigemField = value
                Me.RaisePropertyChanged("ufOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event gives VB a hidden backing field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. With no subscribers, that field is Nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The shared notify path for every setter in this class. It passes the name of the
        ''' property that changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first. That way, a handler removed on another thread
            ' between the check and the call cannot leave a null reference.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, the delegate is Nothing and the method returns without creating
            ' event arguments.
            If (Not (changedHandler) Is Nothing) Then
                ' Me is the sender. A misspelled propertyName would still fire, but listeners
                ' matching by name would ignore it.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class motivoCancelamentoJulgamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same pattern as processoPenalidadeManualED, for motivoCancelamentoJulgamentoED. A nested
        ''' controlePropriedadesOrg object is written first (Order 0), and Nothing omits it.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The description and indAtivo strings have no Specified flags. Nothing omits each
        ''' element, while an empty string writes an empty element.
        ''' </summary>
        Private descricaoField As String
        
        Private indAtivoField As String
        
        Private nroIntMotCancJulgField As Integer
        
        ''' <summary>
        ''' Starts False, so nroIntMotCancJulg is left out of the XML until this flag is set to
        ''' True, even if the number was assigned.
        ''' </summary>
        Private nroIntMotCancJulgFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Stores the reference and notifies with "controlePropriedades". Changes inside
                ' that object afterwards raise no event on this class.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' descricao is written at Order 2, after dadosSessao and before indAtivo.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotCancJulg() As Integer
            Get
                Return Me.nroIntMotCancJulgField
            End Get
            Set
                ' Does not set nroIntMotCancJulgSpecified. Sending a number requires setting both
                ' properties.
                Me.nroIntMotCancJulgField = value
                Me.RaisePropertyChanged("nroIntMotCancJulg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancJulgSpecified() As Boolean
            Get
                Return Me.nroIntMotCancJulgFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with
                ' nroIntMotCancJulg by name, and sets it True on read only when that element is
                ' present.
                Me.nroIntMotCancJulgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancJulgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by a hidden PropertyChangedEvent field, separate from the one in
        ''' processoPenalidadeManualED. Subscribers of one class are not notified by the other.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for this class's setters. It is Protected, so a subclass can also raise
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards against another thread removing the last handler between the
            ' null check and the call.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
