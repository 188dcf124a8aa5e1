' Defines two XML data classes that XmlSerializer reads and writes under one shared XML namespace.
' recCnhED is the outer record, and its dadosSessao element nests a whole sessionED. Each public
' property becomes an unqualified child element, placed by its Order argument. A value-type
' property with a companion ...Specified Boolean is written only when that flag is True, and the
' serializer sets the flag to True when it reads the element. Every setter stores its value first
' and then calls its class's RaisePropertyChanged, so INotifyPropertyChanged listeners hear about
' each assignment.
Namespace HabRecRecolhimentoCnhWS

    ''' <summary>
    ''' Session data class. XmlType ties its schema type to the namespace URI given here, so that
    ''' URI must stay equal to the one in the remote schema. DesignerCategory("code") stops the
    ''' designer from opening the class as a component, and DebuggerStepThrough makes the debugger
    ''' step over its accessors. The Serializable attribute also lets runtime serialization copy the
    ''' private fields directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields hold the raw values. Reference fields start as Nothing. Numeric and
        ''' Boolean fields start at 0 or False, and Date fields start at Date.MinValue, until a
        ''' setter or the deserializer assigns them.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Untyped array. XmlSerializer tags each item with xsi:type and can only write items whose
        ''' runtime types it knows, such as strings and primitives. An item of some other type makes
        ''' Serialize throw InvalidOperationException.
        ''' </summary>
        Private sOE_AcoesField() As Object

        ''' <summary>
        ''' This field has no Specified partner, so its element is always emitted, as 0 if nothing
        ''' was assigned.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' Presence flag for sOE_CodRetornoField. An Integer cannot be Nothing and 0 is a valid
        ''' value, so this flag alone tells the serializer whether the element exists.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_FuncRHEField As Integer

        Private sOE_FuncRHEFieldSpecified As Boolean

        Private sOE_IdeDocLogonField As String

        Private sOE_IndRHEField As Integer

        Private sOE_IndRHEFieldSpecified As Boolean

        ''' <summary>
        ''' Second untyped array. It follows the same item-type rule as sOE_AcoesField.
        ''' </summary>
        Private sOE_ListaField() As Object

        ''' <summary>
        ''' A Long with no Specified partner, so it is written on every serialization.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        Private sOE_OrgSCAField As String

        ''' <summary>
        ''' Defaults to Date.MinValue. While its Specified flag is False, that default is never put
        ''' into the XML.
        ''' </summary>
        Private sOE_PrazoSisField As Date

        Private sOE_PrazoSisFieldSpecified As Boolean

        Private sOE_SetorField As String

        Private sOE_SiglaOrganizacaoField As String

        Private sOE_SistemaField As String

        Private sOE_TicketField As String

        Private sOE_TicketUnisysField As String

        ''' <summary>
        ''' No presence flag, so it is always written, as 0 if unset.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer

        Private sOE_TipoDocLogonField As String

        Private sOE_UfDocLogonField As String

        Private sOE_UsuarioField As Integer

        Private sOE_UsuarioFieldSpecified As Boolean

        ''' <summary>
        ''' No presence flag, so this Boolean is always written, as false if unset.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        Private sOE_VincRHEField As Integer

        Private sOE_VincRHEFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0 makes this the first element. Once any member carries an Order, XmlSerializer
        ''' requires one on every serialized member, so a new property needs its own unused Order
        ''' value. Unqualified form writes the element with no namespace prefix. A Nothing string is
        ''' left out entirely because IsNullable is not set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' SES_Mensagem sees the new value.
                Me.sES_MensagemField = value
                ' The event is raised on every assignment, even when the value is unchanged. The
                ' string must match the property name exactly, or data-binding listeners ignore
                ' the notification.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' An XmlElement attribute on an array, with no XmlArray attribute, writes each item as its
        ''' own sibling SOE_Acoes element with no wrapper. For example, a two-item array yields two
        ''' SOE_Acoes elements at position 2. IsNullable makes a Nothing item appear as an xsi:nil
        ''' element instead of being dropped. A Nothing array writes nothing at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                ' Only the array reference is stored. Later changes to its items go unnoticed and
                ' raise no PropertyChanged.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        ''' <summary>
        ''' With no Specified companion, a receiver cannot tell an unset organization value from an
        ''' explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Whether this element is emitted depends on SOE_CodRetornoSpecified, not on the value
        ''' stored here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                ' Assigning a value here leaves the Specified flag as it was. For example, setting
                ' 5 while the flag is False still sends no SOE_CodRetorno element, so callers must
                ' set both.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer links it to
        ''' SOE_CodRetorno by the name pattern "property name plus Specified", so renaming either
        ''' one breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' When reading XML, the serializer sets this flag to True only if the
                ' SOE_CodRetorno element was present. A False flag after reading therefore means
                ' the element was absent.
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' The element is written only when SOE_FuncRHESpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property

        ''' <summary>
        ''' This is the presence flag for SOE_FuncRHE. It is not serialized and is matched by its
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property

        ''' <summary>
        ''' The element is written only when SOE_IndRHESpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property

        ''' <summary>
        ''' This is the presence flag for SOE_IndRHE and follows the same name-matching rule as the
        ''' other Specified properties.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Same flat repeated layout as SOE_Acoes. A three-item array becomes three sibling
        ''' SOE_Lista elements at Order 9, between SOE_IndRHE and SOE_Matricula. A Nothing item is
        ''' written as xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                ' As with SOE_Acoes, the caller's array reference is kept, so later changes to its
                ' items do not notify listeners.
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property

        ''' <summary>
        ''' This Long is always serialized, so an unassigned instance sends 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' The element is written only when SOE_NrDiasPrazoOpeSpecified is True. Otherwise even a
        ''' nonzero count is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        ''' <summary>
        ''' This is the presence flag for SOE_NrDiasPrazoOpe. Deserialization sets it to True when
        ''' that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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
        ''' Written as an xs:dateTime value, and only when SOE_PrazoSisSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for SOE_PrazoSis. While it is False, the Date.MinValue default never
        ''' appears in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        ''' A plain string element at Order 19. When it is Nothing, it is omitted rather than sent
        ''' empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        ''' This Integer has no presence flag, so it appears in every serialized session.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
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
        ''' The element is written only when SOE_UsuarioSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property

        ''' <summary>
        ''' This is the presence flag for SOE_Usuario. It must be set along with the value before
        ''' serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' This Boolean is serialized as the text true or false and is never omitted, since it has
        ''' no Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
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
        ''' The element is written only when SOE_VincRHESpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property

        ''' <summary>
        ''' This is the presence flag for SOE_VincRHE and the last member of this class. It sits
        ''' outside the Order sequence because it is ignored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this with its own property name. Handlers run synchronously on the
        ''' setter's thread. An exception thrown by a handler comes out of the property assignment
        ''' after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds more tightly than Not, so this reads as Not (propertyChanged Is Nothing).
            ' It is true when at least one handler is attached, and with no subscribers nothing
            ' happens.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this instance and the argument carries only the property name, so
                ' listeners must read the new value back from the object.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Record class. It uses the same namespace, attribute set and change-notification pattern as
    ''' sessionED, and it nests a sessionED in its dadosSessao property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class recCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Unlike sessionED, every value-type field in this class has a Specified partner. No
        ''' number or date here reaches the XML unless its flag is set.
        ''' </summary>
        Private clienteDestinoReqGpdField As String

        Private cnhCategoriaField As String

        ''' <summary>
        ''' Paired with cnhNroFormFieldSpecified. The number alone never decides whether it is
        ''' written.
        ''' </summary>
        Private cnhNroFormField As Long

        Private cnhNroFormFieldSpecified As Boolean

        Private cnhNumeroField As Long

        Private cnhNumeroFieldSpecified As Boolean

        Private cnhPaisField As Integer

        Private cnhPaisFieldSpecified As Boolean

        Private cnhSamdEmissaoField As Integer

        Private cnhSamdEmissaoFieldSpecified As Boolean

        Private cnhSamdValidadeField As Integer

        Private cnhSamdValidadeFieldSpecified As Boolean

        Private cnhSituacaoMensagemField As String

        ''' <summary>
        ''' An SByte maps to xs:byte, range -128 to 127. Incoming XML with a value outside that
        ''' range makes deserialization fail.
        ''' </summary>
        Private cnhTipoField As SByte

        Private cnhTipoFieldSpecified As Boolean

        Private cnhUfField As String

        Private codIndivKgid251Field As Long

        Private codIndivKgid251FieldSpecified As Boolean

        Private codServField As Integer

        Private codServFieldSpecified As Boolean

        Private cpfField As Long

        Private cpfFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a reference to the nested session object, not a copy. Edits made inside that
        ''' sessionED raise its own PropertyChanged, not this class's.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Defaults to Date.MinValue, which stays out of the XML while
        ''' dthFragmentacaoFieldSpecified is False.
        ''' </summary>
        Private dthFragmentacaoField As Date

        Private dthFragmentacaoFieldSpecified As Boolean

        Private identField As String

        Private identOrgaoField As String

        Private identTipoField As SByte

        Private identTipoFieldSpecified As Boolean

        Private identUfField As String

        Private indPermissaoField As SByte

        Private indPermissaoFieldSpecified As Boolean

        Private indRecolheField As SByte

        Private indRecolheFieldSpecified As Boolean

        Private nomeField As String

        Private nroReqField As Long

        Private nroReqFieldSpecified As Boolean

        Private origemDadoField As String

        ''' <summary>
        ''' Defaults to 0, which is only sent if rowNumFieldSpecified is True.
        ''' </summary>
        Private rowNumField As Integer

        Private rowNumFieldSpecified As Boolean

        Private setorDestinoReqGpdField As String

        ''' <summary>
        ''' First element of the record, at Order 0. When Nothing, it is omitted because IsNullable
        ''' is not set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteDestinoReqGpd() As String
            Get
                Return Me.clienteDestinoReqGpdField
            End Get
            Set
                Me.clienteDestinoReqGpdField = value
                Me.RaisePropertyChanged("clienteDestinoReqGpd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhCategoria() As String
            Get
                Return Me.cnhCategoriaField
            End Get
            Set
                Me.cnhCategoriaField = value
                Me.RaisePropertyChanged("cnhCategoria")
            End Set
        End Property

        ''' <summary>
        ''' A Long element that is sent only when cnhNroFormSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cnhNroForm() As Long
            Get
                Return Me.cnhNroFormField
            End Get
            Set
                Me.cnhNroFormField = value
                Me.RaisePropertyChanged("cnhNroForm")
            End Set
        End Property

        ''' <summary>
        ''' For example, with cnhNroForm set to 123 and this flag False, no cnhNroForm element is
        ''' written. Setting the flag to True sends the element containing 123.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNroFormSpecified() As Boolean
            Get
                Return Me.cnhNroFormFieldSpecified
            End Get
            Set
                Me.cnhNroFormFieldSpecified = value
                Me.RaisePropertyChanged("cnhNroFormSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Long element whose presence is controlled by cnhNumeroSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cnhNumero() As Long
            Get
                Return Me.cnhNumeroField
            End Get
            Set
                Me.cnhNumeroField = value
                Me.RaisePropertyChanged("cnhNumero")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer finds this flag by name for cnhNumero and sets it to True when that
        ''' element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNumeroSpecified() As Boolean
            Get
                Return Me.cnhNumeroFieldSpecified
            End Get
            Set
                Me.cnhNumeroFieldSpecified = value
                Me.RaisePropertyChanged("cnhNumeroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when cnhPaisSpecified is True. An unset Integer is otherwise indistinguishable
        ''' from 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cnhPais() As Integer
            Get
                Return Me.cnhPaisField
            End Get
            Set
                Me.cnhPaisField = value
                Me.RaisePropertyChanged("cnhPais")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhPaisSpecified() As Boolean
            Get
                Return Me.cnhPaisFieldSpecified
            End Get
            Set
                Me.cnhPaisFieldSpecified = value
                Me.RaisePropertyChanged("cnhPaisSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 5, written only when cnhSamdEmissaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property cnhSamdEmissao() As Integer
            Get
                Return Me.cnhSamdEmissaoField
            End Get
            Set
                Me.cnhSamdEmissaoField = value
                Me.RaisePropertyChanged("cnhSamdEmissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdEmissaoSpecified() As Boolean
            Get
                Return Me.cnhSamdEmissaoFieldSpecified
            End Get
            Set
                Me.cnhSamdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdEmissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 6, written only when cnhSamdValidadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property cnhSamdValidade() As Integer
            Get
                Return Me.cnhSamdValidadeField
            End Get
            Set
                Me.cnhSamdValidadeField = value
                Me.RaisePropertyChanged("cnhSamdValidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdValidadeSpecified() As Boolean
            Get
                Return Me.cnhSamdValidadeFieldSpecified
            End Get
            Set
                Me.cnhSamdValidadeFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdValidadeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property cnhSituacaoMensagem() As String
            Get
                Return Me.cnhSituacaoMensagemField
            End Get
            Set
                Me.cnhSituacaoMensagemField = value
                Me.RaisePropertyChanged("cnhSituacaoMensagem")
            End Set
        End Property

        ''' <summary>
        ''' Uses the SByte range rule described for its field, and is written only when
        ''' cnhTipoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property cnhTipo() As SByte
            Get
                Return Me.cnhTipoField
            End Get
            Set
                Me.cnhTipoField = value
                Me.RaisePropertyChanged("cnhTipo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhTipoSpecified() As Boolean
            Get
                Return Me.cnhTipoFieldSpecified
            End Get
            Set
                Me.cnhTipoFieldSpecified = value
                Me.RaisePropertyChanged("cnhTipoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property cnhUf() As String
            Get
                Return Me.cnhUfField
            End Get
            Set
                Me.cnhUfField = value
                Me.RaisePropertyChanged("cnhUf")
            End Set
        End Property

        ''' <summary>
        ''' A Long element whose presence follows codIndivKgid251Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property codIndivKgid251() As Long
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer element gated by codServSpecified. Assigning it does not change that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property codServ() As Integer
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Long element gated by cpfSpecified. A numeric type keeps no leading zeros.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property

        ''' <summary>
        ''' This is the presence flag for cpf and must be True for the cpf element to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A nested element at Order 13. Its content is the sessionED's own child elements, in that
        ''' class's order from 0 to 26. When Nothing, the element is omitted because IsNullable is
        ''' not set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' Written as xs:dateTime, only when dthFragmentacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthFragmentacao() As Date
            Get
                Return Me.dthFragmentacaoField
            End Get
            Set
                Me.dthFragmentacaoField = value
                Me.RaisePropertyChanged("dthFragmentacao")
            End Set
        End Property

        ''' <summary>
        ''' This flag keeps the Date.MinValue default out of the XML until a real timestamp is
        ''' assigned and the flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFragmentacaoSpecified() As Boolean
            Get
                Return Me.dthFragmentacaoFieldSpecified
            End Get
            Set
                Me.dthFragmentacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthFragmentacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property ident() As String
            Get
                Return Me.identField
            End Get
            Set
                Me.identField = value
                Me.RaisePropertyChanged("ident")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property identOrgao() As String
            Get
                Return Me.identOrgaoField
            End Get
            Set
                Me.identOrgaoField = value
                Me.RaisePropertyChanged("identOrgao")
            End Set
        End Property

        ''' <summary>
        ''' An SByte element gated by identTipoSpecified. It keeps the same -128 to 127 range as
        ''' cnhTipo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property identTipo() As SByte
            Get
                Return Me.identTipoField
            End Get
            Set
                Me.identTipoField = value
                Me.RaisePropertyChanged("identTipo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property identTipoSpecified() As Boolean
            Get
                Return Me.identTipoFieldSpecified
            End Get
            Set
                Me.identTipoFieldSpecified = value
                Me.RaisePropertyChanged("identTipoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property identUf() As String
            Get
                Return Me.identUfField
            End Get
            Set
                Me.identUfField = value
                Me.RaisePropertyChanged("identUf")
            End Set
        End Property

        ''' <summary>
        ''' An SByte indicator sent only when indPermissaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property indPermissao() As SByte
            Get
                Return Me.indPermissaoField
            End Get
            Set
                Me.indPermissaoField = value
                Me.RaisePropertyChanged("indPermissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indPermissaoSpecified() As Boolean
            Get
                Return Me.indPermissaoFieldSpecified
            End Get
            Set
                Me.indPermissaoFieldSpecified = value
                Me.RaisePropertyChanged("indPermissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An SByte indicator sent only when indRecolheSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property indRecolhe() As SByte
            Get
                Return Me.indRecolheField
            End Get
            Set
                Me.indRecolheField = value
                Me.RaisePropertyChanged("indRecolhe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRecolheSpecified() As Boolean
            Get
                Return Me.indRecolheFieldSpecified
            End Get
            Set
                Me.indRecolheFieldSpecified = value
                Me.RaisePropertyChanged("indRecolheSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        ''' <summary>
        ''' A Long element gated by nroReqSpecified. Reading XML with the element present sets that
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroReq() As Long
            Get
                Return Me.nroReqField
            End Get
            Set
                Me.nroReqField = value
                Me.RaisePropertyChanged("nroReq")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroReqSpecified() As Boolean
            Get
                Return Me.nroReqFieldSpecified
            End Get
            Set
                Me.nroReqFieldSpecified = value
                Me.RaisePropertyChanged("nroReqSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property origemDado() As String
            Get
                Return Me.origemDadoField
            End Get
            Set
                Me.origemDadoField = value
                Me.RaisePropertyChanged("origemDado")
            End Set
        End Property

        ''' <summary>
        ''' An Integer at Order 24, written only when rowNumSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The last element of the record, at Order 25. A new serialized property would need Order
        ''' 26 or higher to be placed after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property setorDestinoReqGpd() As String
            Get
                Return Me.setorDestinoReqGpdField
            End Get
            Set
                Me.setorDestinoReqGpdField = value
                Me.RaisePropertyChanged("setorDestinoReqGpd")
            End Set
        End Property

        ''' <summary>
        ''' This event is separate from sessionED's, so subscribing to a recCnhED does not report
        ''' changes made inside its dadosSessao object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same local-copy pattern as in sessionED. With no handler attached, the call does
        ''' nothing. Handler exceptions surface from the setter after the value has been stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' True only when at least one handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes this record as the sender. Listeners distinguish the changed member only
                ' by the name string.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
