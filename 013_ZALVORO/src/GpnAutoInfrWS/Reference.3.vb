' Two data classes that the standard XmlSerializer turns into XML and back, with change
' notification for data binding. processoPenalidadeManualED is the outer record, and it nests a
' documentoExternoED through its documentoExternoED property. Both classes keep each value in a
' private field behind a public property. XmlElement attributes fix each element's position and
' leave child elements unqualified. Every value-type property has an XmlIgnore'd companion ending
' in Specified, which decides whether that element is written at all. Every setter stores the
' value and then raises PropertyChanged through the class's own RaisePropertyChanged. No setter
' checks values, ranges or links between fields.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnAutoInfrWS
    
    ''' <summary>
    ''' XmlType places this type in the service namespace. Because every member uses Form
    ''' Unqualified, the child elements themselves carry no namespace. Every serialized member has
    ''' an explicit Order, numbered 0 to 34. XmlSerializer refuses the type if one serialized member
    ''' has Order and another lacks it, so any new property needs an Order too. DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Public Class processoPenalidadeManualED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short cannot be Nothing, so a fresh instance holds 0. That 0 is indistinguishable from
        ''' a real 0 except through the flag below.
        ''' </summary>
        Private codGddTpBenefPrevField As Short
        
        ''' <summary>
        ''' The flag starts False, so a newly built instance omits codGddTpBenefPrev from the XML
        ''' until a caller sets the flag to True.
        ''' </summary>
        Private codGddTpBenefPrevFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as Long, so it is written as an xs:long. Values above Integer.MaxValue, such as
        ''' 3000000000, fit here without overflow.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified companion. A Nothing string is left out of the XML,
        ''' while an empty string is written as an empty element.
        ''' </summary>
        Private confirmaField As String
        
        ''' <summary>
        ''' This holds a reference to a sessionED. When it is Nothing the element is omitted.
        ''' Nothing links it to the dadosSessao of the nested documentoExternoED, so the two can
        ''' differ.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' Date defaults to DateTime.MinValue. It reaches the XML, as an xs:dateTime, only when
        ''' dthCessacaoFieldSpecified is True.
        ''' </summary>
        Private dthCessacaoField As Date
        
        Private dthCessacaoFieldSpecified As Boolean
        
        Private dthConcessaoField As Date
        
        Private dthConcessaoFieldSpecified As Boolean
        
        Private emailRespostaField As String
        
        ''' <summary>
        ''' Together with its flag this gives three states: flag False means the element is absent,
        ''' and flag True writes either true or false.
        ''' </summary>
        Private exibirPreviewNotificacaoField As Boolean
        
        Private exibirPreviewNotificacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* fields below are plain strings. The class does not restrict which characters or
        ''' codes they hold.
        ''' </summary>
        Private indImpedCondutorField As String
        
        Private indJuntaMedicaField As String
        
        Private indNotificaCondutorField As String
        
        Private indRecolhimentoField As String
        
        Private indRequerDthCessacaoField As String
        
        Private indRespostaAutomaticaField As String
        
        ''' <summary>
        ''' The array is serialized flat, with no wrapper element. Each entry becomes its own
        ''' lstSeqInfMedPsi element, and an entry that is Nothing is written with xsi:nil="true".
        ''' </summary>
        Private lstSeqInfMedPsiField() As System.Nullable(Of Integer)
        
        Private mensagemPerguntaField As String
        
        Private mensagemStatusField As String
        
        ''' <summary>
        ''' This number is kept apart from documentoExternoED.nroIntDocExterno. Setting one never
        ''' updates the other.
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
        
        ''' <summary>
        ''' The fields from here to processoPenalidadeEDField hold references to nested objects.
        ''' Each is omitted when Nothing and written as a full child element otherwise.
        ''' </summary>
        Private origemMedidaAdmEDField As origemMedidaAdmED
        
        Private penaCnhCalmetecEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private penaCnhResultanteField As penaCnhED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' This is an Integer paired with a Specified flag, following the same omit-unless-flagged
        ''' rule as the other value types.
        ''' </summary>
        Private samdInfMedPsiField As Integer
        
        Private samdInfMedPsiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short range is -32768 to 32767. Under Option Strict a caller must convert explicitly,
        ''' and CShort(40000) throws OverflowException before the setter runs.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This string is sent exactly as stored, with no length or format check in this class.
        ''' </summary>
        Private ufOrigemField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpBenefPrev() As Short
            Get
                ' The getter returns the stored Short. When the Specified flag is False, the
                ' serialized XML does not reflect this value.
                Return Me.codGddTpBenefPrevField
            End Get
            Set
                ' The value is stored first so that a PropertyChanged handler reading
                ' codGddTpBenefPrev sees the new value. Assigning the same number twice still
                ' raises two events.
                Me.codGddTpBenefPrevField = value
                ' The name is a string literal, so renaming the property without changing this
                ' text leaves bound listeners watching a name that never fires.
                Me.RaisePropertyChanged("codGddTpBenefPrev")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpBenefPrevSpecified() As Boolean
            Get
                ' XmlSerializer reads this flag before writing codGddTpBenefPrev. When it is False
                ' the element is skipped even if the value is nonzero.
                Return Me.codGddTpBenefPrevFieldSpecified
            End Get
            Set
                ' When XmlSerializer reads XML that contains the element, it sets this flag to
                ' True. After a read, the flag tells an absent element apart from an explicit 0.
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
                ' Setting codProcessoPenalidade = 42 alone sends nothing. The caller must also set
                ' codProcessoPenalidadeSpecified = True, in either order, for 42 to appear in the
                ' XML.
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
                ' Each flag change raises its own event under the Specified name, separate from
                ' the event for the value.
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
                ' Stored without checks, so any Integer, including negatives, is accepted and
                ' serialized once flagged.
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
                ' A Nothing here drops the confirma element entirely, and no companion flag is
                ' needed.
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
                ' Only the reference is stored. Later edits to the sessionED raise that object's
                ' own events, if it has any, and not this class's.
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
                ' The nested document is held by reference, so changing its properties afterwards
                ' changes what this instance serializes. Those edits raise PropertyChanged on the
                ' documentoExternoED, not here.
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthCessacao() As Date
            Get
                ' This returns the raw Date regardless of dthCessacaoSpecified. Readers should
                ' check the flag to know whether the value came from the XML.
                Return Me.dthCessacaoField
            End Get
            Set
                ' XmlSerializer writes the Date according to its Kind: Utc adds Z, Local adds the
                ' local offset, and Unspecified adds no offset.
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
                ' Leave this False to send no end date. Setting dthCessacao alone never turns it
                ' on.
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
                ' The same rule applies as for dthCessacao: the date travels only when
                ' dthConcessaoSpecified is True.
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
                ' After deserialization this is True only if a dthConcessao element was present in
                ' the XML.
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
                ' The address text is stored as given, and this class does no format validation.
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
                ' Setting False without the flag sends no element. Setting False with
                ' exibirPreviewNotificacaoSpecified = True sends an explicit false.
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
                ' This flag is the only way to tell a missing value apart from False, because the
                ' Boolean field defaults to False.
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
                ' This and the following ind* setters store any string, including Nothing, which
                ' omits the element.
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
                ' Notification is raised after the store, matching every other setter in both
                ' classes.
                Me.indRespostaAutomaticaField = value
                Me.RaisePropertyChanged("indRespostaAutomatica")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=16)>  _
        Public Property lstSeqInfMedPsi() As System.Nullable(Of Integer)()
            Get
                ' The getter hands out the same array instance it stores. Element writes through
                ' it change this object without raising PropertyChanged.
                Return Me.lstSeqInfMedPsiField
            End Get
            Set
                ' Example: {1, Nothing, 3} serializes as three lstSeqInfMedPsi elements, with the
                ' middle one nil. Only replacing the whole array raises the event.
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
                ' The message text passes through unchanged, and Nothing omits the element.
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
                ' This number is separate from the one inside documentoExternoED, so a caller that
                ' needs both to match must set both.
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
                ' The number is sent only when this is True, and XmlSerializer sets it to True
                ' when the element is read.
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
                ' This is an Integer with its own flag. An assigned value stays unsent until
                ' nroIntOrigemMedAdmSpecified is True.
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
                ' nroIntPenaCnh, nroIntPenaCnhDet and nroIntPenaCnhJud are independent numbers,
                ' each with its own flag. Setting one flag does not send the others.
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
                ' The Det variant is stored and flagged independently of nroIntPenaCnh.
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
                ' The Jud variant is also independent. Its element is written at position 23 only
                ' when nroIntPenaCnhJudSpecified is True.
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
                ' This is stored without checks and sent only when nroIntProcPenlManualSpecified
                ' is True.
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
                ' Clearing this flag drops the element from the next serialization without
                ' resetting the stored number.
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
                ' The process number is kept as a string, so leading zeros and separators survive
                ' unchanged.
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
                ' Free text that is written as given. A Nothing value omits the element.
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
                ' The reference is stored as is. Nothing omits the element at position 27.
                Me.origemMedidaAdmEDField = value
                Me.RaisePropertyChanged("origemMedidaAdmED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                ' The getter returns the stored reference, which may be the same object as one
                ' held in penaCnhJudicialED or penaCnhResultante.
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                ' penaCnhCalmetecED, penaCnhJudicialED and penaCnhResultante share the type
                ' penaCnhED. XmlSerializer does not keep object identity. If one instance is
                ' assigned to two of them, it is written twice, and reading back gives two
                ' separate instances.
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
                ' Stored by reference, with no link to penaCnhCalmetecED or penaCnhResultante.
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
                ' Nothing here computes this value from the other two penaCnhED properties. It
                ' holds whatever the caller or the deserializer assigns.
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
                ' This stores the nested processoPenalidadeED reference, which is omitted from the
                ' XML when Nothing.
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
                ' An Integer that is sent only when samdInfMedPsiSpecified is True.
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
                ' XmlSerializer sets this to True when it reads a samdInfMedPsi element.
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
                ' The Short is stored as given. Any range limit applies at the caller's
                ' conversion, not here.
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
                ' The default False means a new instance sends no tpSituacao element.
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
                ' This is the last element, at Order 34, and it is written only when not Nothing.
                Me.ufOrigemField = value
                Me.RaisePropertyChanged("ufOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets binding frameworks subscribe to this event and
        ''' refresh whenever any setter runs.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for properties it adds. It is
        ''' called by every setter in this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise the handlers run
            ' synchronously on the thread that called the setter, before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The attributes match those of processoPenalidadeManualED: the same namespace, unqualified
    ''' child elements, and explicit Order from 0 to 16.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short that defaults to 0 and is sent only when its Specified flag is True.
        ''' </summary>
        Private codGddTipoProtocoloField As Short
        
        Private codGddTipoProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' This session reference belongs to the document alone. It is independent of the outer
        ''' record's dadosSessao, even when both hold the same object.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoFatoField As String
        
        Private descricaoOrigemField As String
        
        ''' <summary>
        ''' The three Date fields, dtImposicao, dthDoc and dthNovaDoc, each default to
        ''' DateTime.MinValue. Each is written only when its own flag is True.
        ''' </summary>
        Private dtImposicaoField As Date
        
        Private dtImposicaoFieldSpecified As Boolean
        
        Private dthDocField As Date
        
        Private dthDocFieldSpecified As Boolean
        
        Private dthNovaDocField As Date
        
        Private dthNovaDocFieldSpecified As Boolean
        
        Private nomeDoctoField As String
        
        Private nroDocField As String
        
        ''' <summary>
        ''' This is separate from processoPenalidadeManualED.nroIntDocExterno, and neither class
        ''' copies one into the other.
        ''' </summary>
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        Private nroIntTpDocExternoField As Integer
        
        Private nroIntTpDocExternoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private nroProcessoField As String
        
        ''' <summary>
        ''' Held as Long, so protocol numbers above 2147483647 fit.
        ''' </summary>
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' This nested type reference is omitted from the XML when Nothing.
        ''' </summary>
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED
        
        ''' <summary>
        ''' A Short that is sent only when tpDoctoEfeitoSuspensivoSpecified is True.
        ''' </summary>
        Private tpDoctoEfeitoSuspensivoField As Short
        
        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This varaED reference is independent of nroIntVara. The class keeps no rule that the two
        ''' agree.
        ''' </summary>
        Private varaEDField As varaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                ' The value is stored, then notification is raised, the same as in the outer
                ' class.
                Me.codGddTipoProtocoloField = value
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
                ' XmlSerializer reads this before writing codGddTipoProtocolo and sets it to True
                ' when it reads the element.
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Replacing the session here raises PropertyChanged on this document only, not on
                ' the outer record that holds it.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set
                ' Setting the date alone does not send it. dtImposicaoSpecified must also be True.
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
                ' After a read, False means the XML had no dtImposicao element, and the field then
                ' still holds its default.
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set
                ' The Kind of the assigned Date decides whether an offset or Z is written.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set
                ' This date is independent of dthDoc, and nothing here orders or compares the two.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set
                ' The document name is stored as given, and Nothing omits it.
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set
                ' A string document number, kept apart from the numeric nroIntDocExterno.
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                ' This number is sent only with nroIntDocExternoSpecified = True, for example 7
                ' plus True gives an element containing 7.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set
                ' An Integer with its own flag, unrelated to the tipoDocumentoExternoED reference.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                ' This stores the number only. The varaED object is not looked up or changed.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set
                ' The process number is kept as text, with no format check.
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
                ' A Long that reaches the XML only with nroProtocoloSpecified = True.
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
                ' The flag is cleared by default, so a new document sends no protocol number.
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set
                ' This is stored by reference, and Nothing omits the element at position 14.
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set
                ' A Short with no range check here. Overflow can only happen at the caller's
                ' conversion.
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
                ' Set this to True to send tpDoctoEfeitoSuspensivo, or leave it False to omit it.
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set
                ' The last element, at Order 16, written only when not Nothing.
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property
        
        ''' <summary>
        ''' This is this class's own event. Subscribers to the outer record's event do not hear
        ''' changes made here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each call builds new PropertyChangedEventArgs carrying the literal name passed by the
        ''' setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
