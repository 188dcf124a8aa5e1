' Holds one record exchanged with an XML web service, shaped so that XmlSerializer writes and
' reads it as a fixed sequence of unqualified child elements in the namespace named by the class's
' XmlType attribute. Each public property wraps one private backing field, and every setter stores
' the value and then calls RaisePropertyChanged, which turns the change into a PropertyChanged
' event for any bound listener. Each value-type member is paired with an XmlIgnore'd Specified
' flag that decides whether its element is written at all, so callers must set both the value and
' its flag. String members have no flag and are left out only when they hold Nothing.
Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace GpnIntegracaoWS

    ''' <summary>
    ''' The XmlType attribute fixes the XML type name to the class name within its namespace.
    ''' Serializable also permits runtime serialization of the private fields. DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory "code" keeps the designer
    ''' from treating the class as a component surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class kgpn001DProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for dadosSessao; it stays at its default until it is assigned or a
        ''' dadosSessao element is read, so consumers must check it before use.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Backing fields are only read and written through the properties below; assigning one
        ''' directly inside the class would skip the PropertyChanged notification.
        ''' </summary>
        Private k001CodEventoAtuField As Short

        ''' <summary>
        ''' Every FieldSpecified flag starts False, so a freshly constructed object writes none of
        ''' its numeric elements until the caller sets the matching Specified property True.
        ''' </summary>
        Private k001CodEventoAtuFieldSpecified As Boolean

        Private k001CodIndivField As Integer

        Private k001CodIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Long maps to xs:long, so the full 64-bit range survives a round trip, unlike the Integer
        ''' members, which map to xs:int.
        ''' </summary>
        Private k001CodProcessoField As Long

        Private k001CodProcessoFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no Specified companion. XmlSerializer writes the element whenever the
        ''' string is not Nothing, so even an empty string still produces an element, and it omits
        ''' the element only for Nothing.
        ''' </summary>
        Private k001CtrCliAtuField As String

        Private k001CtrCliIncField As String

        Private k001CtrHmsAtuField As Integer

        Private k001CtrHmsAtuFieldSpecified As Boolean

        Private k001CtrHmsIncField As Integer

        Private k001CtrHmsIncFieldSpecified As Boolean

        ''' <summary>
        ''' The Atu and Inc Ctr members are independent pairs; nothing here copies one into the
        ''' other, so a caller updating a record must set each value and each flag explicitly.
        ''' </summary>
        Private k001CtrOpeAtuField As Long

        Private k001CtrOpeAtuFieldSpecified As Boolean

        Private k001CtrOpeIncField As Long

        Private k001CtrOpeIncFieldSpecified As Boolean

        Private k001CtrSamdAtuField As Integer

        Private k001CtrSamdAtuFieldSpecified As Boolean

        Private k001CtrSamdIncField As Integer

        Private k001CtrSamdIncFieldSpecified As Boolean

        ''' <summary>
        ''' The Ind string fields are free text; nothing in this class limits their length or
        ''' allowed values, so any validation belongs to the caller or the service.
        ''' </summary>
        Private k001IndDelitoField As String

        Private k001IndExamesField As String

        Private k001IndPrazoIndetermField As String

        Private k001IndRecolherField As String

        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit; a larger number in incoming XML makes
        ''' deserialization fail instead of wrapping around.
        ''' </summary>
        Private k001IndReterCnhField As SByte

        Private k001IndReterCnhFieldSpecified As Boolean

        Private k001IndSuspensaoField As String

        Private k001IndTermoCienciaField As String

        Private k001NroIntCumprPenaField As Integer

        Private k001NroIntCumprPenaFieldSpecified As Boolean

        ''' <summary>
        ''' Short fields hold -32768 to 32767. An explicit CShort of a larger Integer in calling
        ''' code throws OverflowException under VB's default checked arithmetic, before the setter
        ''' is ever reached.
        ''' </summary>
        Private k001PrazoSuspAnosField As Short

        Private k001PrazoSuspAnosFieldSpecified As Boolean

        Private k001PrazoSuspDiasField As Short

        Private k001PrazoSuspDiasFieldSpecified As Boolean

        Private k001PrazoSuspMesesField As Short

        Private k001PrazoSuspMesesFieldSpecified As Boolean

        ''' <summary>
        ''' The Samd members are plain Integers; this class does no parsing or range checking on
        ''' them, so whatever encoding the service expects must be produced by the caller.
        ''' </summary>
        Private k001SamdAbertField As Integer

        Private k001SamdAbertFieldSpecified As Boolean

        Private k001SamdFimSuspField As Integer

        Private k001SamdFimSuspFieldSpecified As Boolean

        Private k001SamdImposicaoField As Integer

        Private k001SamdImposicaoFieldSpecified As Boolean

        Private k001SamdInicioSuspField As Integer

        Private k001SamdInicioSuspFieldSpecified As Boolean

        Private k001SamdNotifImposicaoField As Integer

        Private k001SamdNotifImposicaoFieldSpecified As Boolean

        ''' <summary>
        ''' k001SiglaTpProc and k001TipoProcesso are stored separately, and nothing here keeps them
        ''' consistent with each other.
        ''' </summary>
        Private k001SiglaTpProcField As String

        ''' <summary>
        ''' k001Situacao and k001StatusProcesso each have their own value and flag; setting one has
        ''' no effect on the other.
        ''' </summary>
        Private k001SituacaoField As SByte

        Private k001SituacaoFieldSpecified As Boolean

        Private k001StatusProcessoField As SByte

        Private k001StatusProcessoFieldSpecified As Boolean

        Private k001TipoProcessoField As Short

        Private k001TipoProcessoFieldSpecified As Boolean

        ''' <summary>
        ''' Order values 0 to 31 fix the element sequence. Once any member carries an Order,
        ''' XmlSerializer requires every serialized member to carry one, so a new property added
        ''' without it makes building the serializer throw InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The value is stored before the notification, so a handler that reads the
                ' property back during PropertyChanged sees the new value. The event fires even
                ' when the assigned value equals the old one.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement gives no name, so the element name comes from the property name; renaming the
        ''' property changes the wire name and breaks the match with the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k001CodEventoAtu() As Short
            Get
                Return Me.k001CodEventoAtuField
            End Get
            Set
                ' XmlSerializer assigns through this setter when reading. Because the serializer
                ' creates the object itself, no handler is attached yet at that point, so these
                ' notifications only reach listeners for assignments made afterwards.
                Me.k001CodEventoAtuField = value
                Me.RaisePropertyChanged("k001CodEventoAtu")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer pairs it by name with
        ''' k001CodEventoAtu, writes that element only when the flag is True, and sets the flag True
        ''' when the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CodEventoAtuSpecified() As Boolean
            Get
                Return Me.k001CodEventoAtuFieldSpecified
            End Get
            Set
                ' A separate notification for the flag lets bindings react to an element being
                ' switched on or off, independently of its value.
                Me.k001CodEventoAtuFieldSpecified = value
                Me.RaisePropertyChanged("k001CodEventoAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k001CodIndiv() As Integer
            Get
                Return Me.k001CodIndivField
            End Get
            Set
                Me.k001CodIndivField = value
                Me.RaisePropertyChanged("k001CodIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CodIndivSpecified() As Boolean
            Get
                Return Me.k001CodIndivFieldSpecified
            End Get
            Set
                Me.k001CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k001CodIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: setting k001CodProcesso to 12345 alone produces no element. Once
        ''' k001CodProcessoSpecified is also True,
        ''' &lt;k001CodProcesso&gt;12345&lt;/k001CodProcesso&gt; is written at position 3, after
        ''' k001CodIndiv and before k001CtrCliAtu when those are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k001CodProcesso() As Long
            Get
                Return Me.k001CodProcessoField
            End Get
            Set
                Me.k001CodProcessoField = value
                Me.RaisePropertyChanged("k001CodProcesso")
            End Set
        End Property

        ''' <summary>
        ''' On reading, an absent element leaves the value at 0 and this flag False, which is the
        ''' only way to tell a missing k001CodProcesso from an explicit zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CodProcessoSpecified() As Boolean
            Get
                Return Me.k001CodProcessoFieldSpecified
            End Get
            Set
                Me.k001CodProcessoFieldSpecified = value
                Me.RaisePropertyChanged("k001CodProcessoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing string here simply drops the element; no xsi:nil is written, because
        ''' IsNullable is not set on the XmlElement attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k001CtrCliAtu() As String
            Get
                Return Me.k001CtrCliAtuField
            End Get
            Set
                ' Assigning Nothing is allowed and still raises PropertyChanged with the property
                ' name.
                Me.k001CtrCliAtuField = value
                Me.RaisePropertyChanged("k001CtrCliAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k001CtrCliInc() As String
            Get
                Return Me.k001CtrCliIncField
            End Get
            Set
                Me.k001CtrCliIncField = value
                Me.RaisePropertyChanged("k001CtrCliInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k001CtrHmsAtu() As Integer
            Get
                Return Me.k001CtrHmsAtuField
            End Get
            Set
                Me.k001CtrHmsAtuField = value
                Me.RaisePropertyChanged("k001CtrHmsAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CtrHmsAtuSpecified() As Boolean
            Get
                Return Me.k001CtrHmsAtuFieldSpecified
            End Get
            Set
                ' Specified setters never touch the value field, so turning a flag off keeps the
                ' stored number, and turning it back on sends the same number again.
                Me.k001CtrHmsAtuFieldSpecified = value
                Me.RaisePropertyChanged("k001CtrHmsAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k001CtrHmsInc() As Integer
            Get
                Return Me.k001CtrHmsIncField
            End Get
            Set
                Me.k001CtrHmsIncField = value
                Me.RaisePropertyChanged("k001CtrHmsInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CtrHmsIncSpecified() As Boolean
            Get
                Return Me.k001CtrHmsIncFieldSpecified
            End Get
            Set
                Me.k001CtrHmsIncFieldSpecified = value
                Me.RaisePropertyChanged("k001CtrHmsIncSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k001CtrOpeAtu() As Long
            Get
                Return Me.k001CtrOpeAtuField
            End Get
            Set
                Me.k001CtrOpeAtuField = value
                Me.RaisePropertyChanged("k001CtrOpeAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CtrOpeAtuSpecified() As Boolean
            Get
                Return Me.k001CtrOpeAtuFieldSpecified
            End Get
            Set
                Me.k001CtrOpeAtuFieldSpecified = value
                Me.RaisePropertyChanged("k001CtrOpeAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k001CtrOpeInc() As Long
            Get
                Return Me.k001CtrOpeIncField
            End Get
            Set
                Me.k001CtrOpeIncField = value
                Me.RaisePropertyChanged("k001CtrOpeInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CtrOpeIncSpecified() As Boolean
            Get
                Return Me.k001CtrOpeIncFieldSpecified
            End Get
            Set
                Me.k001CtrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("k001CtrOpeIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' At Orders 10 and 11, the k001CtrSamd elements follow k001CtrOpeInc and precede
        ''' k001IndDelito in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k001CtrSamdAtu() As Integer
            Get
                Return Me.k001CtrSamdAtuField
            End Get
            Set
                Me.k001CtrSamdAtuField = value
                Me.RaisePropertyChanged("k001CtrSamdAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CtrSamdAtuSpecified() As Boolean
            Get
                Return Me.k001CtrSamdAtuFieldSpecified
            End Get
            Set
                Me.k001CtrSamdAtuFieldSpecified = value
                Me.RaisePropertyChanged("k001CtrSamdAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k001CtrSamdInc() As Integer
            Get
                Return Me.k001CtrSamdIncField
            End Get
            Set
                Me.k001CtrSamdIncField = value
                Me.RaisePropertyChanged("k001CtrSamdInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001CtrSamdIncSpecified() As Boolean
            Get
                Return Me.k001CtrSamdIncFieldSpecified
            End Get
            Set
                Me.k001CtrSamdIncFieldSpecified = value
                Me.RaisePropertyChanged("k001CtrSamdIncSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k001IndDelito() As String
            Get
                Return Me.k001IndDelitoField
            End Get
            Set
                Me.k001IndDelitoField = value
                Me.RaisePropertyChanged("k001IndDelito")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k001IndExames() As String
            Get
                Return Me.k001IndExamesField
            End Get
            Set
                Me.k001IndExamesField = value
                Me.RaisePropertyChanged("k001IndExames")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k001IndPrazoIndeterm() As String
            Get
                Return Me.k001IndPrazoIndetermField
            End Get
            Set
                Me.k001IndPrazoIndetermField = value
                Me.RaisePropertyChanged("k001IndPrazoIndeterm")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k001IndRecolher() As String
            Get
                Return Me.k001IndRecolherField
            End Get
            Set
                Me.k001IndRecolherField = value
                Me.RaisePropertyChanged("k001IndRecolher")
            End Set
        End Property

        ''' <summary>
        ''' Unlike the neighbouring Ind strings, this indicator is numeric, so it needs its
        ''' Specified flag set to be sent and cannot carry text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k001IndReterCnh() As SByte
            Get
                Return Me.k001IndReterCnhField
            End Get
            Set
                Me.k001IndReterCnhField = value
                Me.RaisePropertyChanged("k001IndReterCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001IndReterCnhSpecified() As Boolean
            Get
                Return Me.k001IndReterCnhFieldSpecified
            End Get
            Set
                Me.k001IndReterCnhFieldSpecified = value
                Me.RaisePropertyChanged("k001IndReterCnhSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k001IndSuspensao() As String
            Get
                Return Me.k001IndSuspensaoField
            End Get
            Set
                Me.k001IndSuspensaoField = value
                Me.RaisePropertyChanged("k001IndSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k001IndTermoCiencia() As String
            Get
                Return Me.k001IndTermoCienciaField
            End Get
            Set
                Me.k001IndTermoCienciaField = value
                Me.RaisePropertyChanged("k001IndTermoCiencia")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k001NroIntCumprPena() As Integer
            Get
                Return Me.k001NroIntCumprPenaField
            End Get
            Set
                Me.k001NroIntCumprPenaField = value
                Me.RaisePropertyChanged("k001NroIntCumprPena")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001NroIntCumprPenaSpecified() As Boolean
            Get
                Return Me.k001NroIntCumprPenaFieldSpecified
            End Get
            Set
                Me.k001NroIntCumprPenaFieldSpecified = value
                Me.RaisePropertyChanged("k001NroIntCumprPenaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The three PrazoSusp parts are independent elements with independent flags, and nothing
        ''' here combines or normalizes them. For example, 14 in k001PrazoSuspMeses with 0 in
        ''' k001PrazoSuspAnos is sent as 14 and 0, and an Anos value left unflagged is not sent at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k001PrazoSuspAnos() As Short
            Get
                Return Me.k001PrazoSuspAnosField
            End Get
            Set
                Me.k001PrazoSuspAnosField = value
                Me.RaisePropertyChanged("k001PrazoSuspAnos")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001PrazoSuspAnosSpecified() As Boolean
            Get
                Return Me.k001PrazoSuspAnosFieldSpecified
            End Get
            Set
                Me.k001PrazoSuspAnosFieldSpecified = value
                Me.RaisePropertyChanged("k001PrazoSuspAnosSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k001PrazoSuspDias() As Short
            Get
                Return Me.k001PrazoSuspDiasField
            End Get
            Set
                Me.k001PrazoSuspDiasField = value
                Me.RaisePropertyChanged("k001PrazoSuspDias")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001PrazoSuspDiasSpecified() As Boolean
            Get
                Return Me.k001PrazoSuspDiasFieldSpecified
            End Get
            Set
                Me.k001PrazoSuspDiasFieldSpecified = value
                Me.RaisePropertyChanged("k001PrazoSuspDiasSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property k001PrazoSuspMeses() As Short
            Get
                Return Me.k001PrazoSuspMesesField
            End Get
            Set
                Me.k001PrazoSuspMesesField = value
                Me.RaisePropertyChanged("k001PrazoSuspMeses")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001PrazoSuspMesesSpecified() As Boolean
            Get
                Return Me.k001PrazoSuspMesesFieldSpecified
            End Get
            Set
                Me.k001PrazoSuspMesesFieldSpecified = value
                Me.RaisePropertyChanged("k001PrazoSuspMesesSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property k001SamdAbert() As Integer
            Get
                Return Me.k001SamdAbertField
            End Get
            Set
                Me.k001SamdAbertField = value
                Me.RaisePropertyChanged("k001SamdAbert")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001SamdAbertSpecified() As Boolean
            Get
                Return Me.k001SamdAbertFieldSpecified
            End Get
            Set
                Me.k001SamdAbertFieldSpecified = value
                Me.RaisePropertyChanged("k001SamdAbertSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A flag left False while its value is set is the usual cause of a number that seems to
        ''' vanish: the value stays in the object but is never written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property k001SamdFimSusp() As Integer
            Get
                Return Me.k001SamdFimSuspField
            End Get
            Set
                Me.k001SamdFimSuspField = value
                Me.RaisePropertyChanged("k001SamdFimSusp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001SamdFimSuspSpecified() As Boolean
            Get
                Return Me.k001SamdFimSuspFieldSpecified
            End Get
            Set
                Me.k001SamdFimSuspFieldSpecified = value
                Me.RaisePropertyChanged("k001SamdFimSuspSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property k001SamdImposicao() As Integer
            Get
                Return Me.k001SamdImposicaoField
            End Get
            Set
                Me.k001SamdImposicaoField = value
                Me.RaisePropertyChanged("k001SamdImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001SamdImposicaoSpecified() As Boolean
            Get
                Return Me.k001SamdImposicaoFieldSpecified
            End Get
            Set
                Me.k001SamdImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("k001SamdImposicaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' k001SamdInicioSusp and k001SamdFimSusp are stored as given, with no ordering check
        ''' between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property k001SamdInicioSusp() As Integer
            Get
                Return Me.k001SamdInicioSuspField
            End Get
            Set
                Me.k001SamdInicioSuspField = value
                Me.RaisePropertyChanged("k001SamdInicioSusp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001SamdInicioSuspSpecified() As Boolean
            Get
                Return Me.k001SamdInicioSuspFieldSpecified
            End Get
            Set
                Me.k001SamdInicioSuspFieldSpecified = value
                Me.RaisePropertyChanged("k001SamdInicioSuspSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property k001SamdNotifImposicao() As Integer
            Get
                Return Me.k001SamdNotifImposicaoField
            End Get
            Set
                Me.k001SamdNotifImposicaoField = value
                Me.RaisePropertyChanged("k001SamdNotifImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001SamdNotifImposicaoSpecified() As Boolean
            Get
                Return Me.k001SamdNotifImposicaoFieldSpecified
            End Get
            Set
                Me.k001SamdNotifImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("k001SamdNotifImposicaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sitting at Order 28, this string is written between the k001Samd block and k001Situacao
        ''' whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property k001SiglaTpProc() As String
            Get
                Return Me.k001SiglaTpProcField
            End Get
            Set
                Me.k001SiglaTpProcField = value
                Me.RaisePropertyChanged("k001SiglaTpProc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property k001Situacao() As SByte
            Get
                Return Me.k001SituacaoField
            End Get
            Set
                Me.k001SituacaoField = value
                Me.RaisePropertyChanged("k001Situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001SituacaoSpecified() As Boolean
            Get
                Return Me.k001SituacaoFieldSpecified
            End Get
            Set
                Me.k001SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k001SituacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property k001StatusProcesso() As SByte
            Get
                Return Me.k001StatusProcessoField
            End Get
            Set
                Me.k001StatusProcessoField = value
                Me.RaisePropertyChanged("k001StatusProcesso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001StatusProcessoSpecified() As Boolean
            Get
                Return Me.k001StatusProcessoFieldSpecified
            End Get
            Set
                Me.k001StatusProcessoFieldSpecified = value
                Me.RaisePropertyChanged("k001StatusProcessoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 31 is the last element; a member added after it needs Order 32 or higher to keep
        ''' the existing sequence unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property k001TipoProcesso() As Short
            Get
                Return Me.k001TipoProcessoField
            End Get
            Set
                Me.k001TipoProcessoField = value
                Me.RaisePropertyChanged("k001TipoProcesso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k001TipoProcessoSpecified() As Boolean
            Get
                Return Me.k001TipoProcessoFieldSpecified
            End Get
            Set
                ' Like every other setter, this one raises PropertyChanged unconditionally, so
                ' repeated assignments of True still produce one event each.
                Me.k001TipoProcessoFieldSpecified = value
                Me.RaisePropertyChanged("k001TipoProcessoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Implementing the interface event lets binding frameworks find this notification;
        ''' handlers receive the instance as sender and the property name as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Being Protected, this lets derived classes notify for their own properties. Callers must
        ''' pass the exact property name, because listeners match on that string and a misspelt name
        ''' reaches no matching listener.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, and a new
            ' PropertyChangedEventArgs is built on each call. An exception thrown by a handler
            ' propagates out of the setter after the field has already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
