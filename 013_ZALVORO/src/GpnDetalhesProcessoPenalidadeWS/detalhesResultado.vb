' Defines two XML-serializable data classes: sessionED holds login and session values, and
' detalhesResultadoED groups one sessionED with many nested records, several penaCnhED slots and a
' list of valorCampoED items. Every property is a plain get and set over a private field. Each
' setter stores the value and then calls RaisePropertyChanged with the property's own name, so
' bound listeners hear about every assignment. XmlSerializer writes the elements in the sequence
' set by each Order value. The boolean XxxSpecified companions decide whether their value-type
' element is written at all, and XmlSerializer sets them when it reads input.
Namespace GpnDetalhesProcessoPenalidadeWS

    ''' <summary>
    ''' Class-level attributes bind the type to the XML namespace given in XmlType, so a payload
    ''' using another namespace will not map onto this class. DebuggerStepThrough makes the debugger
    ''' skip over these accessors.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     ComponentModel.DesignerCategoryAttribute("code"), _
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.servico.example/")> _
    Public Class sessionED
        Implements ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each private field backs exactly one public property below and is read or written
        ''' nowhere else in this class. All state lives in these fields, and no constructor sets
        ''' defaults: strings and arrays start as Nothing, numbers as 0, and flags as False.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' This Integer has no Specified companion, so XmlSerializer always writes it. If it is
        ''' never set, the output holds the element with the value 0, and on reading, a missing
        ''' element also leaves 0. The two cases cannot be told apart.
        ''' </summary>
        Private sES_PortaField As Integer

        ''' <summary>
        ''' The element type is Object, so XmlSerializer writes each item's runtime type as
        ''' xsi:type. It can only handle items whose types it knows; an item of an unknown class
        ''' makes serialization fail.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' XmlSerializer pairs a Boolean property named XxxSpecified with the Xxx member.
        ''' SOE_CodRetorno is written only while this flag is True, and reading sets the flag to
        ''' True when the element is present. For example, a CodRetorno of 5 with the flag False
        ''' produces no element at all.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_FuncRHEField As Integer

        Private sOE_FuncRHEFieldSpecified As Boolean

        Private sOE_IdeDocLogonField As String

        Private sOE_IndRHEField As Integer

        Private sOE_IndRHEFieldSpecified As Boolean

        Private sOE_ListaField() As Object

        ''' <summary>
        ''' This is a Long, not an Integer, so it holds values beyond 2,147,483,647. It has no
        ''' Specified flag, so it is always written, as 0 when unset.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        Private sOE_OrgSCAField As String

        ''' <summary>
        ''' If this Date is never assigned it stays Date.MinValue. Because of the Specified flag
        ''' that follows, that default reaches the XML only if a caller sets SOE_PrazoSisSpecified
        ''' to True.
        ''' </summary>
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

        ''' <summary>
        ''' This Boolean has no Specified companion, so it is always written, as false when unset. A
        ''' reader cannot tell an explicit false from a missing element.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        Private sOE_VincRHEField As Integer

        Private sOE_VincRHEFieldSpecified As Boolean

        ''' <summary>
        ''' When any element on a type has an Order, XmlSerializer requires one on every serialized
        ''' element, or it throws. A new property therefore needs its own Order value, and shifting
        ''' the numbers changes the element sequence on the wire. Unqualified form writes the child
        ''' element without the namespace prefix.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set(ByVal value As String)
                ' The field is assigned before the event fires, so a handler that reads
                ' SES_Mensagem sees the new value. The event fires even when the value did not
                ' change.
                Me.sES_MensagemField = value
                ' The string must match the property name exactly, because listeners look up the
                ' changed property by this text. Renaming the property without changing this
                ' string leaves listeners watching a name that never arrives.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set(ByVal value As String)
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property SES_Porta() As Integer
            Get
                Return Me.sES_PortaField
            End Get
            Set(ByVal value As Integer)
                Me.sES_PortaField = value
                Me.RaisePropertyChanged("SES_Porta")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes each item as its own sibling SOE_Acoes element, with no
        ''' wrapper element. IsNullable lets a Nothing item be written as an empty element marked
        ''' xsi:nil, which keeps its place in the list. A Nothing array writes no elements at all.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)> _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set(ByVal value As Object())
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property

        ''' <summary>
        ''' This value has a matching Specified flag right below it. Setting only this property does
        ''' not put it in the output; a caller must also set SOE_CodRetornoSpecified to True.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it acts only as the switch for
        ''' SOE_CodRetorno. Its setter still raises PropertyChanged, so listeners see flag changes
        ''' separately from value changes.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property

        ''' <summary>
        ''' This flag gates SOE_FuncRHE in the same way: the flag must be True for the element to be
        ''' written, and reading sets it to True only when the element was present.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property

        ''' <summary>
        ''' This flag gates SOE_IndRHE. A value of 0 with the flag True writes an element holding 0,
        ''' while the flag False writes nothing.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property

        ''' <summary>
        ''' This array follows the same unwrapped, nullable, Object-typed layout as SOE_Acoes. Each
        ''' item becomes a SOE_Lista element carrying its own xsi:type, and a Nothing item is
        ''' written as a nil element.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)> _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set(ByVal value As Object())
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property

        ''' <summary>
        ''' The Order numbers skip the Specified properties, because those are ignored by
        ''' XmlSerializer. Here Order 11 comes straight after SOE_Lista at 10.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set(ByVal value As Long)
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set(ByVal value As String)
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set(ByVal value As String)
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property

        ''' <summary>
        ''' This Integer comes with SOE_NrDiasPrazoOpeSpecified, so only a caller that also sets
        ''' that flag to True gets it into the XML.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        ''' <summary>
        ''' This flag is the on/off switch for SOE_NrDiasPrazoOpe. When reading, a missing element
        ''' leaves it False and leaves the value at 0.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set(ByVal value As String)
                Me.sOE_OrgSCAField = value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime value. The element is written only while
        ''' SOE_PrazoSisSpecified is True, so by default no date is sent.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set(ByVal value As Date)
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property

        ''' <summary>
        ''' This flag gates SOE_PrazoSis. It should be set together with the date; otherwise an
        ''' assigned date is silently left out of the output.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set(ByVal value As String)
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set(ByVal value As String)
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set(ByVal value As String)
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketUnisysField = value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property

        ''' <summary>
        ''' This Integer has no Specified flag, unlike SOE_Usuario and the RHE values, so it is
        ''' always written, and 0 stands for both unset and absent.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_UfDocLogonField = value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property

        ''' <summary>
        ''' This value is written only while SOE_UsuarioSpecified is True. On reading, that flag
        ''' tells whether the element really appeared or the 0 is just the default.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property

        ''' <summary>
        ''' This flag gates SOE_Usuario and, like the other Specified properties, is kept out of the
        ''' XML itself by XmlIgnore.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property

        ''' <summary>
        ''' This is the last Specified flag in the class and gates SOE_VincRHE, the final element at
        ''' Order 27.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_VincRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised after every property assignment in this class. With no subscribers, RaiseEvent
        ''' does nothing, so the setters still work when nothing is bound.
        ''' </summary>
        Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' All setters send their notifications through this one helper. It is Protected so a
        ''' derived class can raise the same notification for properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This class groups the session and the nested result records. Each member is a reference or
    ''' array that may be Nothing, and a Nothing member is left out of the XML because none of the
    ''' single-object elements is marked nullable.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     ComponentModel.DesignerCategoryAttribute("code"), _
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.servico.example/")> _
    Public Class detalhesResultadoED
        Implements ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This field holds a sessionED, the class defined above, so the session values travel
        ''' nested inside each result under the dadosSessao element.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private defesaRecursoEDField As defesaRecursoED

        Private documentoArmazenadoEDField As documentoArmazenadoED

        Private documentoExternoEDField As documentoExternoED

        Private efeitoSuspensivoEDField As efeitoSuspensivoED

        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED

        Private impedimentosEDField As impedimentosED

        Private informacaoPostalEDField As informacaoPostalED

        Private julgamentoEDField As julgamentoED

        Private motivoCancelamentoJulgamentoEDField As motivoCancelamentoJulgamentoED

        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED

        ''' <summary>
        ''' Three fields share the type penaCnhED and differ only by the element name they map to.
        ''' Swapping them between properties would move data to a different element on the wire
        ''' without any type error.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED

        Private penaCnhEDField As penaCnhED

        Private penaCnhJudicialEDField As penaCnhED

        Private processoPenalidadeManualEDField As processoPenalidadeManualED

        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED

        Private renachEDField As renachED

        Private tipoServicoGPDField As String

        ''' <summary>
        ''' An array of valorCampoED written as repeated elements with no wrapper. A Nothing array
        ''' writes nothing, while Nothing items become nil elements.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED

        ''' <summary>
        ''' The property name matches the element name, and Order 0 puts the session element first
        ''' in the detalhesResultadoED sequence.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' The setter stores the sessionED reference it receives; the instance is not
                ' copied. Changes made later through that same reference show up here, but raise
                ' only the inner object's own PropertyChanged, not this one.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set(ByVal value As defesaRecursoED)
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                Return Me.documentoArmazenadoEDField
            End Get
            Set(ByVal value As documentoArmazenadoED)
                Me.documentoArmazenadoEDField = value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set(ByVal value As documentoExternoED)
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property efeitoSuspensivoED() As efeitoSuspensivoED
            Get
                Return Me.efeitoSuspensivoEDField
            End Get
            Set(ByVal value As efeitoSuspensivoED)
                Me.efeitoSuspensivoEDField = value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set(ByVal value As encerramentoProcessoPenalidadeED)
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property impedimentosED() As impedimentosED
            Get
                Return Me.impedimentosEDField
            End Get
            Set(ByVal value As impedimentosED)
                Me.impedimentosEDField = value
                Me.RaisePropertyChanged("impedimentosED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set(ByVal value As informacaoPostalED)
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property julgamentoED() As julgamentoED
            Get
                Return Me.julgamentoEDField
            End Get
            Set(ByVal value As julgamentoED)
                Me.julgamentoEDField = value
                Me.RaisePropertyChanged("julgamentoED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property motivoCancelamentoJulgamentoED() As motivoCancelamentoJulgamentoED
            Get
                Return Me.motivoCancelamentoJulgamentoEDField
            End Get
            Set(ByVal value As motivoCancelamentoJulgamentoED)
                Me.motivoCancelamentoJulgamentoEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoJulgamentoED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
            Get
                Return Me.motivoCancelamentoPenalidadeEDField
            End Get
            Set(ByVal value As motivoCancelamentoPenalidadeED)
                Me.motivoCancelamentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' The element names come from the property names, so penaCnhCalmetecED, penaCnhED and
        ''' penaCnhJudicialED, at Orders 11 to 13, keep the three same-typed records apart in the
        ''' XML.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property penaCnhED() As penaCnhED
            Get
                Return Me.penaCnhEDField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhEDField = value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                Return Me.penaCnhJudicialEDField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhJudicialEDField = value
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property processoPenalidadeManualED() As processoPenalidadeManualED
            Get
                Return Me.processoPenalidadeManualEDField
            End Get
            Set(ByVal value As processoPenalidadeManualED)
                Me.processoPenalidadeManualEDField = value
                Me.RaisePropertyChanged("processoPenalidadeManualED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
            Get
                Return Me.recolhimentoCNHGpnEDField
            End Get
            Set(ByVal value As recolhimentoCNHGpnED)
                Me.recolhimentoCNHGpnEDField = value
                Me.RaisePropertyChanged("recolhimentoCNHGpnED")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property renachED() As renachED
            Get
                Return Me.renachEDField
            End Get
            Set(ByVal value As renachED)
                Me.renachEDField = value
                Me.RaisePropertyChanged("renachED")
            End Set
        End Property

        ''' <summary>
        ''' This is the only plain string in this class. A Nothing value writes no element, and
        ''' reading input that lacks the element leaves it Nothing.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property tipoServicoGPD() As String
            Get
                Return Me.tipoServicoGPDField
            End Get
            Set(ByVal value As String)
                Me.tipoServicoGPDField = value
                Me.RaisePropertyChanged("tipoServicoGPD")
            End Set
        End Property

        ''' <summary>
        ''' The explicit element name makes each array item appear as a valorCampoLista element. At
        ''' Order 18, these repeated elements come last in the sequence, after tipoServicoGPD.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)> _
        Public Property valorCampoLista() As valorCampoED()
            Get
                Return Me.valorCampoListaField
            End Get
            Set(ByVal value As valorCampoED())
                ' Replacing the whole array raises a notification, but changing one item inside
                ' the existing array does not, because the setter never runs.
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property

        ''' <summary>
        ''' This is a separate event from the one in sessionED. A listener on a detalhesResultadoED
        ''' hears only replacements of its own members, not edits made inside the nested objects.
        ''' </summary>
        Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This mirrors the helper in sessionED: each setter here passes its exact property name,
        ''' and the event sender is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
