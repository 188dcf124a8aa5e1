' Defines three XML-serializable data types: controlePropriedadesOrg, acaoBotaoJulgamentoED, and
' sessionED, which nests inside acaoBotaoJulgamentoED through its dadosSessao element. Each type
' keeps one private backing field per element and exposes it through a property. The property's
' setter stores the value and then raises PropertyChanged with the property's own name, so
' listeners see every assignment. Value-type elements that may be absent are paired with a
' ...Specified Boolean marked XmlIgnore. XmlSerializer writes the element only when that flag is
' True and sets the flag to True when the element is read. The value setters never touch the flag.
' Elements appear in the XML in the sequence given by each member's Order argument.
Imports System.ServiceModel

Namespace GpnProcessoPenalidadeWS

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://infracoes.ws.example/")>  _
Partial Public Class controlePropriedadesOrg
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing field for ctrDthAtu. It holds the Date default, Date.MinValue, until assigned, and
    ''' that default cannot be told apart from a real value without checking
    ''' ctrDthAtuFieldSpecified.
    ''' </summary>
    Private ctrDthAtuField As Date
    ''' <summary>
    ''' Presence flag behind ctrDthAtuSpecified. It starts False, so a new instance leaves the
    ''' ctrDthAtu element out when serialized.
    ''' </summary>
    Private ctrDthAtuFieldSpecified As Boolean

    ''' <summary>
    ''' Same value-plus-flag pairing as the ctrDthAtu fields, serialized through ctrDthInc and
    ''' ctrDthIncSpecified.
    ''' </summary>
    Private ctrDthIncField As Date
    Private ctrDthIncFieldSpecified As Boolean

    ''' <summary>
    ''' String fields need no presence flag, because XmlSerializer omits the element when the value
    ''' is Nothing and writes an empty element for an empty string.
    ''' </summary>
    Private ctrNroIpAtuField As String

    Private ctrNroIpIncField As String

    Private ctrOrgAtuField As String

    Private ctrOrgIncField As String

    ''' <summary>
    ''' Long fields start at 0. The paired flag decides whether that 0 is sent or the element is
    ''' left out.
    ''' </summary>
    Private ctrUsuAtuField As Long
    Private ctrUsuAtuFieldSpecified As Boolean

    Private ctrUsuIncField As Long
    Private ctrUsuIncFieldSpecified As Boolean

    ''' <summary>
    ''' Order 0 puts this element first. Once any member of a class uses Order, XmlSerializer
    ''' requires Order on every serialized member, so a new element here needs its own Order value.
    ''' Unqualified form writes the element name without a namespace prefix, even though the type
    ''' itself sits in the XmlType namespace.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property ctrDthAtu() As Date
        Get
            Return Me.ctrDthAtuField
        End Get
        Set(ByVal value As Date)
            ' The value is stored before the event fires, so a handler that reads ctrDthAtu inside
            ' PropertyChanged already sees the new date. This assignment leaves ctrDthAtuSpecified
            ' unchanged, so a caller that wants the date sent must also set that flag to True.
            Me.ctrDthAtuField = value
            Me.RaisePropertyChanged("ctrDthAtu")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer still finds it through the
    ''' name pattern member plus Specified, uses it to decide whether ctrDthAtu is written, and sets
    ''' it to True when ctrDthAtu is present in incoming XML.
    ''' </summary>
    <Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ctrDthAtuSpecified() As Boolean
        Get
            Return Me.ctrDthAtuFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Changing the flag raises its own notification under the Specified name, separate
            ' from the one the value setter raises.
            Me.ctrDthAtuFieldSpecified = value
            Me.RaisePropertyChanged("ctrDthAtuSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Second element in the sequence. With no DataType argument, the Date is written in
    ''' xs:dateTime form, including the time of day.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property ctrDthInc() As Date
        Get
            Return Me.ctrDthIncField
        End Get
        Set(ByVal value As Date)
            ' Example: setting ctrDthInc to a date while ctrDthIncSpecified stays False leaves the
            ' element out of the output, so a reader of that XML gets the Date default back.
            Me.ctrDthIncField = value
            Me.RaisePropertyChanged("ctrDthInc")
        End Set
    End Property

    <Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ctrDthIncSpecified() As Boolean
        Get
            Return Me.ctrDthIncFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ctrDthIncFieldSpecified = value
            Me.RaisePropertyChanged("ctrDthIncSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Elements at Order 2 through 5 are plain strings. Each is written only when not Nothing.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property ctrNroIpAtu() As String
        Get
            Return Me.ctrNroIpAtuField
        End Get
        Set(ByVal value As String)
            ' No validation or trimming happens here. Any string, including Nothing, is stored and
            ' announced as is.
            Me.ctrNroIpAtuField = value
            Me.RaisePropertyChanged("ctrNroIpAtu")
        End Set
    End Property

    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property ctrNroIpInc() As String
        Get
            Return Me.ctrNroIpIncField
        End Get
        Set(ByVal value As String)
            Me.ctrNroIpIncField = value
            Me.RaisePropertyChanged("ctrNroIpInc")
        End Set
    End Property

    ''' <summary>
    ''' ctrOrgAtu follows the two ctrNroIp elements at Order 4.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property ctrOrgAtu() As String
        Get
            Return Me.ctrOrgAtuField
        End Get
        Set(ByVal value As String)
            ' As with the other string setters, the new value is stored before listeners are told.
            Me.ctrOrgAtuField = value
            Me.RaisePropertyChanged("ctrOrgAtu")
        End Set
    End Property

    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property ctrOrgInc() As String
        Get
            Return Me.ctrOrgIncField
        End Get
        Set(ByVal value As String)
            Me.ctrOrgIncField = value
            Me.RaisePropertyChanged("ctrOrgInc")
        End Set
    End Property

    ''' <summary>
    ''' Worked case: ctrUsuAtu = 0 with ctrUsuAtuSpecified True writes an element containing 0. With
    ''' the flag False, nothing is written for this member.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property ctrUsuAtu() As Long
        Get
            Return Me.ctrUsuAtuField
        End Get
        Set(ByVal value As Long)
            Me.ctrUsuAtuField = value
            Me.RaisePropertyChanged("ctrUsuAtu")
        End Set
    End Property

    ''' <summary>
    ''' Flag for ctrUsuAtu. XmlSerializer reads and writes it by its name, so renaming either
    ''' property without the other breaks the pairing and the value is then always written.
    ''' </summary>
    <Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ctrUsuAtuSpecified() As Boolean
        Get
            Return Me.ctrUsuAtuFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ctrUsuAtuFieldSpecified = value
            Me.RaisePropertyChanged("ctrUsuAtuSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Order 7 makes ctrUsuInc the last element of this type.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property ctrUsuInc() As Long
        Get
            Return Me.ctrUsuIncField
        End Get
        Set(ByVal value As Long)
            Me.ctrUsuIncField = value
            Me.RaisePropertyChanged("ctrUsuInc")
        End Set
    End Property

    ''' <summary>
    ''' On deserialization this flag turns True only when a ctrUsuInc element was present, which
    ''' lets callers tell a received 0 from an absent value.
    ''' </summary>
    <Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ctrUsuIncSpecified() As Boolean
        Get
            Return Me.ctrUsuIncFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ctrUsuIncFieldSpecified = value
            Me.RaisePropertyChanged("ctrUsuIncSpecified")
        End Set
    End Property

    ''' <summary>
    ''' A single event serves every property of this class. The argument carries the changed
    ''' property's name as a string literal, so renaming a property also means changing the literal
    ''' in its setter, or listeners filtering on the old name stop matching.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called from each setter after its field is written. RaiseEvent does nothing when no handler
    ''' is attached, so no null check is needed. The event fires on every assignment, even when the
    ''' new value equals the old one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://infracoes.ws.example/")>  _
Partial Public Class acaoBotaoJulgamentoED
        Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each Boolean in this class is paired with a Specified flag. A False value with its flag True
    ''' is sent explicitly as false, which a reader sees differently from an absent element.
    ''' </summary>
    Private alterarJulgamentoField As Boolean
    Private alterarJulgamentoFieldSpecified As Boolean
    
    Private cancelarJulgamentoField As Boolean
    Private cancelarJulgamentoFieldSpecified As Boolean
    
    Private cancelarJulgamentoReveliaField As Boolean
    Private cancelarJulgamentoReveliaFieldSpecified As Boolean
    
    Private confirmarDeferimentoField As Boolean
    Private confirmarDeferimentoFieldSpecified As Boolean
    
    Private consultarJulgamentoField As Boolean
    Private consultarJulgamentoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested sessionED reference with no flag. It is written as a child element when set and
    ''' omitted when Nothing.
    ''' </summary>
    Private dadosSessaoField As sessionED
    
    Private executarJulgamentoField As Boolean
    Private executarJulgamentoFieldSpecified As Boolean

    Private executarJulgamentoReveliaField As Boolean
    Private executarJulgamentoReveliaFieldSpecified As Boolean
    
    Private imprimirRelatorioJulgamentoField As Boolean
    Private imprimirRelatorioJulgamentoFieldSpecified As Boolean
    
    ''' <summary>
    ''' These Set blocks declare no parameter list, so they use Visual Basic's implicit value
    ''' parameter of the property's type, the same as the ByVal form in controlePropriedadesOrg.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property alterarJulgamento() As Boolean
        Get
            Return Me.alterarJulgamentoField
        End Get
        Set
            ' The field is stored first, then notification follows; alterarJulgamentoSpecified
            ' keeps its current value.
            Me.alterarJulgamentoField = value
            Me.RaisePropertyChanged("alterarJulgamento")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property alterarJulgamentoSpecified() As Boolean
        Get
            Return Me.alterarJulgamentoFieldSpecified
        End Get
        Set
            ' The flag setter announces under the Specified name, so a listener watching only
            ' alterarJulgamento does not see presence changes.
            Me.alterarJulgamentoFieldSpecified = value
            Me.RaisePropertyChanged("alterarJulgamentoSpecified")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property cancelarJulgamento() As Boolean
        Get
            Return Me.cancelarJulgamentoField
        End Get
        Set
            ' Setting True here does not make the element appear in output until
            ' cancelarJulgamentoSpecified is also True.
            Me.cancelarJulgamentoField = value
            Me.RaisePropertyChanged("cancelarJulgamento")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cancelarJulgamentoSpecified() As Boolean
        Get
            Return Me.cancelarJulgamentoFieldSpecified
        End Get
        Set
            Me.cancelarJulgamentoFieldSpecified = value
            Me.RaisePropertyChanged("cancelarJulgamentoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 2 keeps cancelarJulgamentoRevelia directly after cancelarJulgamento in the serialized
    ''' sequence.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property cancelarJulgamentoRevelia() As Boolean
        Get
            Return Me.cancelarJulgamentoReveliaField
        End Get
        Set
            Me.cancelarJulgamentoReveliaField = value
            Me.RaisePropertyChanged("cancelarJulgamentoRevelia")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cancelarJulgamentoReveliaSpecified() As Boolean
        Get
            Return Me.cancelarJulgamentoReveliaFieldSpecified
        End Get
        Set
            Me.cancelarJulgamentoReveliaFieldSpecified = value
            Me.RaisePropertyChanged("cancelarJulgamentoReveliaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 3. Its flag pairing works the same way as that of the other Booleans in this class.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property confirmarDeferimento() As Boolean
        Get
            Return Me.confirmarDeferimentoField
        End Get
        Set
            Me.confirmarDeferimentoField = value
            Me.RaisePropertyChanged("confirmarDeferimento")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property confirmarDeferimentoSpecified() As Boolean
        Get
            Return Me.confirmarDeferimentoFieldSpecified
        End Get
        Set
            Me.confirmarDeferimentoFieldSpecified = value
            Me.RaisePropertyChanged("confirmarDeferimentoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' consultarJulgamento is the last Boolean before the nested dadosSessao element.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property consultarJulgamento() As Boolean
        Get
            Return Me.consultarJulgamentoField
        End Get
        Set
            Me.consultarJulgamentoField = value
            Me.RaisePropertyChanged("consultarJulgamento")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property consultarJulgamentoSpecified() As Boolean
        Get
            Return Me.consultarJulgamentoFieldSpecified
        End Get
        Set
            Me.consultarJulgamentoFieldSpecified = value
            Me.RaisePropertyChanged("consultarJulgamentoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5 places the session object between consultarJulgamento and executarJulgamento. Its
    ''' inner elements follow sessionED's own Order values.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set
            ' Replacing the object raises dadosSessao here. Changes made to properties inside the
            ' nested sessionED raise only that instance's own PropertyChanged, not this class's.
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property
    
    ''' <summary>
    ''' executarJulgamento resumes the Boolean series at Order 6, after the nested session.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property executarJulgamento() As Boolean
        Get
            Return Me.executarJulgamentoField
        End Get
        Set
            Me.executarJulgamentoField = value
            Me.RaisePropertyChanged("executarJulgamento")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property executarJulgamentoSpecified() As Boolean
        Get
            Return Me.executarJulgamentoFieldSpecified
        End Get
        Set
            Me.executarJulgamentoFieldSpecified = value
            Me.RaisePropertyChanged("executarJulgamentoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Order 7 keeps the executarJulgamentoRevelia element right after executarJulgamento.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property executarJulgamentoRevelia() As Boolean
        Get
            Return Me.executarJulgamentoReveliaField
        End Get
        Set
            Me.executarJulgamentoReveliaField = value
            Me.RaisePropertyChanged("executarJulgamentoRevelia")
        End Set
    End Property

    <Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property executarJulgamentoReveliaSpecified() As Boolean
        Get
            Return Me.executarJulgamentoReveliaFieldSpecified
        End Get
        Set
            Me.executarJulgamentoReveliaFieldSpecified = value
            Me.RaisePropertyChanged("executarJulgamentoReveliaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 8 makes imprimirRelatorioJulgamento the final element of this type.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property imprimirRelatorioJulgamento() As Boolean
        Get
            Return Me.imprimirRelatorioJulgamentoField
        End Get
        Set
            Me.imprimirRelatorioJulgamentoField = value
            Me.RaisePropertyChanged("imprimirRelatorioJulgamento")
        End Set
    End Property
    
    ''' <summary>
    ''' An element absent from incoming XML leaves this flag False and the value at its Boolean
    ''' default, False.
    ''' </summary>
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property imprimirRelatorioJulgamentoSpecified() As Boolean
        Get
            Return Me.imprimirRelatorioJulgamentoFieldSpecified
        End Get
        Set
            Me.imprimirRelatorioJulgamentoFieldSpecified = value
            Me.RaisePropertyChanged("imprimirRelatorioJulgamentoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' One event covers all nine value properties, their flags and dadosSessao, with the property
    ''' name telling them apart.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Fires on every assignment, including repeats of the same value. It carries only the name,
    ''' not the old or new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://infracoes.ws.example/")>  _
Partial Public Class sessionED
        Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' String fields in this class have no presence flags. Each is omitted from the XML when
    ''' Nothing.
    ''' </summary>
    Private sES_MensagemField As String
    
    Private sES_Nro_IPField As String
    
    ''' <summary>
    ''' SES_Porta, SOE_CodOrganizacao, SOE_Matricula, SOE_TipoAutenticacao and
    ''' SOE_VerificaAutorizacao have no Specified companion. XmlSerializer writes them even when
    ''' they still hold 0 or False.
    ''' </summary>
    Private sES_PortaField As Integer
    
    ''' <summary>
    ''' Object array behind SOE_Acoes; the attribute on that property sets how its items appear in
    ''' XML.
    ''' </summary>
    Private sOE_AcoesField() As Object
    
    Private sOE_CodOrganizacaoField As Integer
    
    ''' <summary>
    ''' sOE_CodRetornoField pairs with this flag, so an unset return code can be left out instead of
    ''' being sent as 0.
    ''' </summary>
    Private sOE_CodRetornoField As Integer
    Private sOE_CodRetornoFieldSpecified As Boolean
    
    Private sOE_EmailLogonField As String
    
    Private sOE_FuncRHEField As Integer
    Private sOE_FuncRHEFieldSpecified As Boolean
    
    Private sOE_IdeDocLogonField As String
    
    Private sOE_IndRHEField As Integer
    Private sOE_IndRHEFieldSpecified As Boolean
    
    Private sOE_ListaField() As Object
    
    Private sOE_MatriculaField As Long
    
    Private sOE_MsgPrazoOpeField As String
    
    Private sOE_Nome_UsuarioField As String
    
    Private sOE_NrDiasPrazoOpeField As Integer
    Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
    
    Private sOE_OrgSCAField As String
    
    Private sOE_PrazoSisField As Date
    Private sOE_PrazoSisFieldSpecified As Boolean
    
    Private sOE_SetorField As String
    
    Private sOE_SiglaOrganizacaoField As String
    
    Private sOE_SistemaField As String
    
    Private sOE_TicketField As String
    
    Private sOE_TicketUnisysField As String
    
    Private sOE_TipoAutenticacaoField As Integer
    
    Private sOE_TipoDocLogonField As String
    
    Private sOE_UfDocLogonField As String
    
    Private sOE_UsuarioField As Integer
    Private sOE_UsuarioFieldSpecified As Boolean
    
    Private sOE_VerificaAutorizacaoField As Boolean
    
    Private sOE_VincRHEField As Integer
    Private sOE_VincRHEFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 opens the session element sequence, which runs through Order 27.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property SES_Mensagem() As String
        Get
            Return Me.sES_MensagemField
        End Get
        Set
            Me.sES_MensagemField = value
            Me.RaisePropertyChanged("SES_Mensagem")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property SES_Nro_IP() As String
        Get
            Return Me.sES_Nro_IPField
        End Get
        Set
            Me.sES_Nro_IPField = value
            Me.RaisePropertyChanged("SES_Nro_IP")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: serializing a new sessionED writes SES_Porta with the value 0, because this Integer
    ''' has no flag that could suppress it.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property SES_Porta() As Integer
        Get
            Return Me.sES_PortaField
        End Get
        Set
            Me.sES_PortaField = value
            Me.RaisePropertyChanged("SES_Porta")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array writes each item as a repeated SOE_Acoes element directly inside the
    ''' parent, with no wrapping element. IsNullable True writes a Nothing item as an element marked
    ''' xsi:nil, so item positions are kept. Items typed Object are written with an xsi:type naming
    ''' their runtime type, and XmlSerializer raises an error for a type it was not told about.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
    Public Property SOE_Acoes() As Object()
        Get
            Return Me.sOE_AcoesField
        End Get
        Set
            ' The array reference is stored as given. Replacing items inside it afterwards raises
            ' no notification.
            Me.sOE_AcoesField = value
            Me.RaisePropertyChanged("SOE_Acoes")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property SOE_CodOrganizacao() As Integer
        Get
            Return Me.sOE_CodOrganizacaoField
        End Get
        Set
            Me.sOE_CodOrganizacaoField = value
            Me.RaisePropertyChanged("SOE_CodOrganizacao")
        End Set
    End Property
    
    ''' <summary>
    ''' SOE_CodRetorno is sent only while SOE_CodRetornoSpecified is True.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property SOE_CodRetorno() As Integer
        Get
            Return Me.sOE_CodRetornoField
        End Get
        Set
            Me.sOE_CodRetornoField = value
            Me.RaisePropertyChanged("SOE_CodRetorno")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SOE_CodRetornoSpecified() As Boolean
        Get
            Return Me.sOE_CodRetornoFieldSpecified
        End Get
        Set
            Me.sOE_CodRetornoFieldSpecified = value
            Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property SOE_EmailLogon() As String
        Get
            Return Me.sOE_EmailLogonField
        End Get
        Set
            Me.sOE_EmailLogonField = value
            Me.RaisePropertyChanged("SOE_EmailLogon")
        End Set
    End Property
    
    ''' <summary>
    ''' SOE_FuncRHE, SOE_IndRHE, SOE_NrDiasPrazoOpe, SOE_Usuario and SOE_VincRHE each follow the
    ''' Integer-plus-flag pattern, so they can be absent rather than 0.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property SOE_FuncRHE() As Integer
        Get
            Return Me.sOE_FuncRHEField
        End Get
        Set
            Me.sOE_FuncRHEField = value
            Me.RaisePropertyChanged("SOE_FuncRHE")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SOE_FuncRHESpecified() As Boolean
        Get
            Return Me.sOE_FuncRHEFieldSpecified
        End Get
        Set
            Me.sOE_FuncRHEFieldSpecified = value
            Me.RaisePropertyChanged("SOE_FuncRHESpecified")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property SOE_IdeDocLogon() As String
        Get
            Return Me.sOE_IdeDocLogonField
        End Get
        Set
            Me.sOE_IdeDocLogonField = value
            Me.RaisePropertyChanged("SOE_IdeDocLogon")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property SOE_IndRHE() As Integer
        Get
            Return Me.sOE_IndRHEField
        End Get
        Set
            Me.sOE_IndRHEField = value
            Me.RaisePropertyChanged("SOE_IndRHE")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SOE_IndRHESpecified() As Boolean
        Get
            Return Me.sOE_IndRHEFieldSpecified
        End Get
        Set
            Me.sOE_IndRHEFieldSpecified = value
            Me.RaisePropertyChanged("SOE_IndRHESpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same flat, nullable, Object-typed item layout as SOE_Acoes, placed at Order 10.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
    Public Property SOE_Lista() As Object()
        Get
            Return Me.sOE_ListaField
        End Get
        Set
            Me.sOE_ListaField = value
            Me.RaisePropertyChanged("SOE_Lista")
        End Set
    End Property
    
    ''' <summary>
    ''' Long with no flag, written even when 0.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
    Public Property SOE_Matricula() As Long
        Get
            Return Me.sOE_MatriculaField
        End Get
        Set
            Me.sOE_MatriculaField = value
            Me.RaisePropertyChanged("SOE_Matricula")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
    Public Property SOE_MsgPrazoOpe() As String
        Get
            Return Me.sOE_MsgPrazoOpeField
        End Get
        Set
            Me.sOE_MsgPrazoOpeField = value
            Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
    Public Property SOE_Nome_Usuario() As String
        Get
            Return Me.sOE_Nome_UsuarioField
        End Get
        Set
            Me.sOE_Nome_UsuarioField = value
            Me.RaisePropertyChanged("SOE_Nome_Usuario")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer with a flag, so a count of 0 can be sent explicitly or left out.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
    Public Property SOE_NrDiasPrazoOpe() As Integer
        Get
            Return Me.sOE_NrDiasPrazoOpeField
        End Get
        Set
            Me.sOE_NrDiasPrazoOpeField = value
            Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
        Get
            Return Me.sOE_NrDiasPrazoOpeFieldSpecified
        End Get
        Set
            Me.sOE_NrDiasPrazoOpeFieldSpecified = value
            Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
    Public Property SOE_OrgSCA() As String
        Get
            Return Me.sOE_OrgSCAField
        End Get
        Set
            Me.sOE_OrgSCAField = value
            Me.RaisePropertyChanged("SOE_OrgSCA")
        End Set
    End Property
    
    ''' <summary>
    ''' Date with a flag. Until SOE_PrazoSisSpecified is True, the element is omitted and readers
    ''' get Date.MinValue.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
    Public Property SOE_PrazoSis() As Date
        Get
            Return Me.sOE_PrazoSisField
        End Get
        Set
            Me.sOE_PrazoSisField = value
            Me.RaisePropertyChanged("SOE_PrazoSis")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SOE_PrazoSisSpecified() As Boolean
        Get
            Return Me.sOE_PrazoSisFieldSpecified
        End Get
        Set
            Me.sOE_PrazoSisFieldSpecified = value
            Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
    Public Property SOE_Setor() As String
        Get
            Return Me.sOE_SetorField
        End Get
        Set
            Me.sOE_SetorField = value
            Me.RaisePropertyChanged("SOE_Setor")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
    Public Property SOE_SiglaOrganizacao() As String
        Get
            Return Me.sOE_SiglaOrganizacaoField
        End Get
        Set
            Me.sOE_SiglaOrganizacaoField = value
            Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
    Public Property SOE_Sistema() As String
        Get
            Return Me.sOE_SistemaField
        End Get
        Set
            Me.sOE_SistemaField = value
            Me.RaisePropertyChanged("SOE_Sistema")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string element, written only when not Nothing; no check is made on its content.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
    Public Property SOE_Ticket() As String
        Get
            Return Me.sOE_TicketField
        End Get
        Set
            Me.sOE_TicketField = value
            Me.RaisePropertyChanged("SOE_Ticket")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
    Public Property SOE_TicketUnisys() As String
        Get
            Return Me.sOE_TicketUnisysField
        End Get
        Set
            Me.sOE_TicketUnisysField = value
            Me.RaisePropertyChanged("SOE_TicketUnisys")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer with no flag, so 0 is written when nothing was assigned.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
    Public Property SOE_TipoAutenticacao() As Integer
        Get
            Return Me.sOE_TipoAutenticacaoField
        End Get
        Set
            Me.sOE_TipoAutenticacaoField = value
            Me.RaisePropertyChanged("SOE_TipoAutenticacao")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
    Public Property SOE_TipoDocLogon() As String
        Get
            Return Me.sOE_TipoDocLogonField
        End Get
        Set
            Me.sOE_TipoDocLogonField = value
            Me.RaisePropertyChanged("SOE_TipoDocLogon")
        End Set
    End Property
    
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
    Public Property SOE_UfDocLogon() As String
        Get
            Return Me.sOE_UfDocLogonField
        End Get
        Set
            Me.sOE_UfDocLogonField = value
            Me.RaisePropertyChanged("SOE_UfDocLogon")
        End Set
    End Property
    
    ''' <summary>
    ''' SOE_Usuario is an Integer, while the other identifier-like number SOE_Matricula is a Long,
    ''' so the two accept different ranges.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
    Public Property SOE_Usuario() As Integer
        Get
            Return Me.sOE_UsuarioField
        End Get
        Set
            Me.sOE_UsuarioField = value
            Me.RaisePropertyChanged("SOE_Usuario")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SOE_UsuarioSpecified() As Boolean
        Get
            Return Me.sOE_UsuarioFieldSpecified
        End Get
        Set
            Me.sOE_UsuarioFieldSpecified = value
            Me.RaisePropertyChanged("SOE_UsuarioSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean with no flag, written as false by default. A reader cannot tell an unassigned value
    ''' from an explicit False.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
    Public Property SOE_VerificaAutorizacao() As Boolean
        Get
            Return Me.sOE_VerificaAutorizacaoField
        End Get
        Set
            Me.sOE_VerificaAutorizacaoField = value
            Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 27 makes SOE_VincRHE the last element of sessionED. A new member would need Order 28
    ''' or a renumbering.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
    Public Property SOE_VincRHE() As Integer
        Get
            Return Me.sOE_VincRHEField
        End Get
        Set
            Me.sOE_VincRHEField = value
            Me.RaisePropertyChanged("SOE_VincRHE")
        End Set
    End Property
    
    <Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SOE_VincRHESpecified() As Boolean
        Get
            Return Me.sOE_VincRHEFieldSpecified
        End Get
        Set
            Me.sOE_VincRHEFieldSpecified = value
            Me.RaisePropertyChanged("SOE_VincRHESpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The event is raised for each of the class's properties, including the Specified flags and
    ''' both arrays.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Listeners receive this instance as sender and the property name. The event fires after the
    ''' backing field already holds the new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
