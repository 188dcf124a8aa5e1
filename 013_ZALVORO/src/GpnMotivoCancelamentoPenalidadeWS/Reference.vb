' Lets the program call a remote SOAP service through WCF for four operations, `lista`, `inclui`,
' `altera` and `desativa`, each of which takes a `motivoCancelamentoPenalidadeED` value. A
' caller's arguments are copied into a wrapped message-contract class and sent through the
' client's channel. The reply comes back as a response class, and the convenience method returns
' that class's `return` member, or nothing when the response has no body. `lista` and `sessionED`
' are XML-serializable data classes whose setters raise PropertyChanged. Their element order and
' their Specified flags decide which values reach the XML. Each client instance owns one channel,
' opened on first use and shared by all four operations.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace GpnMotivoCancelamentoPenalidadeWS
    
    ''' <summary>
    ''' Has the same two members as the `lista1` request, but as an XmlSerializer type with change
    ''' notification instead of a message contract. Order 0 and 1 keep arg0 ahead of arg1 in the
    ''' XML, which matches the body order of `lista1`.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. Writes go through the property so that each change raises
        ''' PropertyChanged; assigning this field directly would bypass every listener.
        ''' </summary>
        Private arg0Field As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' Holds the propriedadesLista value, which is written second, after arg0, because of its
        ''' Order of 1.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As motivoCancelamentoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads arg0
                ' inside PropertyChanged sees the new value. There is no equality check, so
                ' assigning the same reference again still raises the event.
                Me.arg0Field = value
                ' The string must match the property name exactly. If a rename leaves it stale,
                ' listeners that bind by name silently miss the change.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Behaves like the arg0 setter: it stores first, then notifies under the name
                ' "arg1".
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own event, so handlers attached to one instance hear only
        ''' that instance's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can raise the event for its own properties. VB's RaiseEvent
        ''' does nothing when no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The fields are private and carry no XML attributes. XmlSerializer reads and writes the
        ''' public properties, so renaming a field leaves the XML unchanged, but renaming a property
        ''' changes the element name.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Plain Integer with no Specified companion, so SES_Porta is always written, as 0 when it
        ''' was never set.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Untyped array. Each item becomes its own SOE_Acoes element with no enclosing container,
        ''' and XmlSerializer can only write items whose runtime types it knows.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Pairs with sOE_CodRetornoField under the XmlSerializer Specified convention. While this
        ''' flag is False, the SOE_CodRetorno element is left out of the XML; on reading, it becomes
        ''' True only if the element was present.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_FuncRHEField As Integer
        
        ''' <summary>
        ''' Same convention as the CodRetorno flag: it gates whether SOE_FuncRHE is written at all.
        ''' </summary>
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        ''' <summary>
        ''' Gates SOE_IndRHE in the same way. It defaults to False, so a freshly built object omits
        ''' that element.
        ''' </summary>
        Private sOE_IndRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized like SOE_Acoes: one SOE_Lista element per item, with no wrapper element
        ''' around them.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long with no Specified flag, so SOE_Matricula is always written, as 0 by default.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        ''' <summary>
        ''' When False, SOE_NrDiasPrazoOpe is omitted, even if the number was set.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until assigned. It reaches the XML only when SOE_PrazoSisSpecified
        ''' is True, so an unset date is not sent by default.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always written.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        ''' <summary>
        ''' Gates SOE_Usuario, which is omitted while this flag is False.
        ''' </summary>
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with no Specified flag, so the element always appears, as false unless set.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        ''' <summary>
        ''' Gates SOE_VincRHE in the same way as the other Specified flags in this class.
        ''' </summary>
        Private sOE_VincRHEFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                ' Like every setter in this class, it stores first and then notifies under the
                ' property's own name, even when the value has not changed.
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property SES_Porta() As Integer
            Get
                Return Me.sES_PortaField
            End Get
            Set
                Me.sES_PortaField = value
                Me.RaisePropertyChanged("SES_Porta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the array reference itself. Changing its items therefore changes this
                ' object's state without PropertyChanged firing; only replacing the whole array
                ' raises the event.
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                ' Setting the number alone does not send it. For example, assigning 5 while
                ' SOE_CodRetornoSpecified is still False writes no SOE_CodRetorno element, so set
                ' both.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' Notifies under its own name, separate from "SOE_CodRetorno", so a listener
                ' watching the value does not hear changes to the flag.
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                ' Same pairing as SOE_CodRetorno: SOE_FuncRHESpecified must also be True for this
                ' value to be sent.
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                ' Reading fills this flag, so after a response it tells whether SOE_IndRHE
                ' actually arrived or is only the default 0.
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                ' Replacing the array raises the event, while editing items in place does not.
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                ' Always serialized, because this property has no Specified companion.
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                ' Needs SOE_NrDiasPrazoOpeSpecified set to True before it appears in outgoing XML.
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set
                Me.sOE_OrgSCAField = value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                ' Written as an XML dateTime, but only when SOE_PrazoSisSpecified is True.
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set
                Me.sOE_TicketUnisysField = value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set
                Me.sOE_UfDocLogonField = value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                ' Sent only alongside a True SOE_UsuarioSpecified.
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                ' Always emitted, because a Boolean element without a Specified flag cannot be
                ' omitted.
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Separate from the event in `lista`, so the two classes notify their own listeners
        ''' independently.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, as in `lista`, so a subclass can report changes to properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="lista", WrapperNamespace:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class lista1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As motivoCancelamentoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' The client's convenience `lista` calls this constructor and then fills arg0 and arg1 one
        ''' at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shortcut that sets both body members at once. Neither argument is checked, so Nothing
        ''' passes straight into the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As motivoCancelamentoPenalidadeED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaResponse", WrapperNamespace:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' Leaves [return] as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as is rather than copying the items.
        ''' </summary>
        Public Sub New(ByVal [return] As motivoCancelamentoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="desativa", WrapperNamespace:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class desativa1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing until the caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a single value. The client's `desativa` builds this request through the
        ''' parameterless constructor instead.
        ''' </summary>
        Public Sub New(ByVal arg0 As motivoCancelamentoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="desativaResponse", WrapperNamespace:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class desativaResponse1
        
        ''' <summary>
        ''' The only constructor. The class declares no body members, so the reply wrapper carries
        ''' no data, and its arrival only signals that the call finished.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inclui", WrapperNamespace:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class inclui1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' The convenience `inclui` uses this constructor before it sets arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given value without validation, so Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal arg0 As motivoCancelamentoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="incluiResponse", WrapperNamespace:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class incluiResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' Leaves [return] as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the single value returned by `inclui`. This is a different shape from
        ''' listaResponse, which carries an array.
        ''' </summary>
        Public Sub New(ByVal [return] As motivoCancelamentoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="alteraResponse", WrapperNamespace:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class alteraResponse1
        
        ''' <summary>
        ''' Like desativaResponse1, this class has no body members, so the `altera` reply is an
        ''' empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnMotivoCancelamentoPenalidadeRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnMotivoCancelamentoPenalidadeRNImpl)
        Implements GpnMotivoCancelamentoPenalidadeRNImpl
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration. The client is
        ''' disposable: close it after use, and replace the instance if its channel faults, because
        ''' a faulted channel cannot be reused.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one configured endpoint by its name, which matters when several endpoints declare
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and behaviour but sends to the given address instead
        ''' of the configured one. The string must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress that can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the binding and the address passed in are all the client
        ''' uses.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-object form of `lista`. It is hidden from ordinary IntelliSense but remains
        ''' callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function lista(ByVal request As lista1) As listaResponse Implements GpnMotivoCancelamentoPenalidadeRNImpl.lista
            ' MyBase.Channel is created on first access, and the channel opens implicitly on the
            ' first call, so the first operation on a new client also pays the setup cost.
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Convenience form. For example, calling lista(ed, props) builds a `lista1` with arg0 = ed
        ''' and arg1 = props. That request is sent inside a "lista" wrapper, and a reply with three
        ''' return elements comes back as a three-item array.
        ''' </summary>
        Public Overloads Function lista(ByVal arg0 As motivoCancelamentoPenalidadeED, ByVal arg1 As propriedadesLista) As motivoCancelamentoPenalidadeED()
            Dim inValue As lista1 = New lista1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Goes through the interface, so the call reaches whichever method implements
            ' GpnMotivoCancelamentoPenalidadeRNImpl.lista; here that is the request-object
            ' overload above.
            Dim retVal As listaResponse = CType(Me,GpnMotivoCancelamentoPenalidadeRNImpl).lista(inValue)
            ' Hands back only the array from the reply and drops the listaResponse wrapper.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Public entry point for the request-object form of `desativa`, because the interface
        ''' member itself is implemented privately below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoCancelamentoPenalidadeWS_GpnMotivoCancelamentoPenalidadeRNImpl_desativa(ByVal request As desativa1) As desativaResponse1
            ' Sends the `desativa1` request through the client's shared channel.
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Private, so code outside the class reaches the interface member only through an
        ''' interface-typed reference. Class callers use the long-named public method instead.
        ''' </summary>
        Private Function GpnMotivoCancelamentoPenalidadeRNImpl_desativa(ByVal request As desativa1) As desativaResponse1 Implements GpnMotivoCancelamentoPenalidadeRNImpl.desativa
            ' Forwards the call, so the interface path and the public request-object path send the
            ' same message.
            Return Me.GpnMotivoCancelamentoPenalidadeWS_GpnMotivoCancelamentoPenalidadeRNImpl_desativa(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from one value and sends it. The call waits for the reply, and a SOAP
        ''' fault or a transport error comes out of this Sub as an exception.
        ''' </summary>
        Public Sub desativa(ByVal arg0 As motivoCancelamentoPenalidadeED)
            Dim inValue As desativa1 = New desativa1
            inValue.arg0 = arg0
            ' The response has no body, so nothing from it is returned to the caller.
            Dim retVal As desativaResponse1 = CType(Me,GpnMotivoCancelamentoPenalidadeRNImpl).desativa(inValue)
        End Sub
        
        ''' <summary>
        ''' Public request-object form of `inclui`, exposed because the interface member below is
        ''' private.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoCancelamentoPenalidadeWS_GpnMotivoCancelamentoPenalidadeRNImpl_inclui(ByVal request As inclui1) As incluiResponse1
            ' Uses the same channel as the other operations on this client instance.
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Private implementation of the interface member. It delegates so that both paths share a
        ''' single send.
        ''' </summary>
        Private Function GpnMotivoCancelamentoPenalidadeRNImpl_inclui(ByVal request As inclui1) As incluiResponse1 Implements GpnMotivoCancelamentoPenalidadeRNImpl.inclui
            Return Me.GpnMotivoCancelamentoPenalidadeWS_GpnMotivoCancelamentoPenalidadeRNImpl_inclui(request)
        End Function
        
        ''' <summary>
        ''' Unlike `altera` and `desativa`, `inclui` returns the service's value: a new object read
        ''' from the reply, not arg0 itself.
        ''' </summary>
        Public Function inclui(ByVal arg0 As motivoCancelamentoPenalidadeED) As motivoCancelamentoPenalidadeED
            Dim inValue As inclui1 = New inclui1
            inValue.arg0 = arg0
            ' The cast routes the call through the interface mapping to the private implementation
            ' above.
            Dim retVal As incluiResponse1 = CType(Me,GpnMotivoCancelamentoPenalidadeRNImpl).inclui(inValue)
            ' Returns the reply's single [return] element rather than the incluiResponse1 wrapper.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Public request-object form of `altera`. Its request type is `altera1`, and its reply is
        ''' the empty `alteraResponse1`.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoCancelamentoPenalidadeWS_GpnMotivoCancelamentoPenalidadeRNImpl_altera(ByVal request As altera1) As alteraResponse1
            ' Sends the request over the same channel that the `lista`, `inclui` and `desativa`
            ' operations use.
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Private interface implementation, reachable from outside the class only through a
        ''' GpnMotivoCancelamentoPenalidadeRNImpl reference.
        ''' </summary>
        Private Function GpnMotivoCancelamentoPenalidadeRNImpl_altera(ByVal request As altera1) As alteraResponse1 Implements GpnMotivoCancelamentoPenalidadeRNImpl.altera
            Return Me.GpnMotivoCancelamentoPenalidadeWS_GpnMotivoCancelamentoPenalidadeRNImpl_altera(request)
        End Function
        
        ''' <summary>
        ''' Sends one value and returns nothing. Success is known only because no exception was
        ''' raised while waiting for the empty reply.
        ''' </summary>
        Public Sub altera(ByVal arg0 As motivoCancelamentoPenalidadeED)
            Dim inValue As altera1 = New altera1
            inValue.arg0 = arg0
            ' The `alteraResponse1` reply carries no body, so the Sub discards it and returns
            ' nothing.
            Dim retVal As alteraResponse1 = CType(Me,GpnMotivoCancelamentoPenalidadeRNImpl).altera(inValue)
        End Sub
    End Class
End Namespace
