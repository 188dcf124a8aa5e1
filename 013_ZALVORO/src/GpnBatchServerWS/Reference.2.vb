' Defines serializable data shapes that the XML serializer uses for messages of a batch-server web
' service: a large session record, a request wrapper holding one argument, and a response wrapper
' holding one return value. Each class keeps a private backing field per property. Each setter
' stores the value and then raises PropertyChanged with the property's name, so bound views or
' other listeners can track edits. Element order, namespace qualification and optional value-type
' elements are controlled through attributes and paired Boolean flags, and XML reading and writing
' rely on these.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnBatchServerWS
    
    ''' <summary>
    ''' Flat record of session values exchanged with the service; holds no logic beyond storing
    ''' values and notifying listeners. The Order values 0 to 27 on the serialized properties fix
    ''' the child-element sequence the serializer writes and expects when reading, so inserting a
    ''' property means renumbering the ones after it. Unqualified form means child elements carry no
    ''' namespace prefix even though the type itself sits in the namespace given on XmlType.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.example/")>  _
    Public Class sessionED
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold whatever was last assigned or deserialized; no property validates,
        ''' trims or normalizes its input, so Nothing and empty strings pass through unchanged.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Stored as a plain Integer with no range check, so values such as -1 or 70000 are
        ''' accepted and serialized as written.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Declared as an Object array, so each element is written with a runtime type marker; only
        ''' types the serializer already knows can appear here, or writing fails.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Paired flag for SOE_CodRetorno. It starts False, so a new instance omits that element
        ''' even after SOE_CodRetorno is set to, say, 5; the reader then sees the default 0. Set
        ''' both to send the value.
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
        ''' Long with no Specified companion, so the element is always written; an unset instance
        ''' sends 0 rather than omitting it.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' If never assigned this holds Date.MinValue; it is only written when
        ''' sOE_PrazoSisFieldSpecified is True.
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
        ''' Boolean with no Specified flag, so it is always serialized, as false when left unset.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                ' Getters return the stored field directly with no side effects; reading never
                ' raises PropertyChanged.
                Return Me.sES_MensagemField
            End Get
            Set
                ' The value is stored before the notification so handlers that read the property
                ' back see the new value.
                Me.sES_MensagemField = value
                ' No equality check precedes this, so assigning the same string twice raises two
                ' events.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        <XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the same array instance that was stored, so changing its elements in
                ' place raises no PropertyChanged; assign a new array to notify listeners.
                Return Me.sOE_AcoesField
            End Get
            Set
                ' With IsNullable true, each Nothing entry is written as an explicit nil element
                ' rather than skipped; a Nothing array writes no SOE_Acoes elements at all.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                ' Marked XmlIgnore so it never appears in the XML itself; the serializer reads it
                ' when writing to decide whether SOE_CodRetorno is emitted, and sets it when
                ' reading to report whether the element was present.
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' Setting the value property never touches this flag and vice versa, so callers
                ' must keep the pair consistent themselves.
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        '''<remarks/>
        <XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                ' Same pairing as the other flags: False suppresses SOE_FuncRHE on output even
                ' when it holds a nonzero number.
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        <XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property SOE_Lista() As Object()
            Get
                ' Behaves like SOE_Acoes: one SOE_Lista element per array item, typed by its
                ' runtime type, with Nothing items written as nil.
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Matricula() As Long
            Get
                ' Full 64-bit range is carried; no conversion or truncation happens here.
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        '''<remarks/>
        <XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                ' Controls emission of SOE_NrDiasPrazoOpe; after deserialization, False means the
                ' element was absent, so a 0 value there is a default, not data.
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        '''<remarks/>
        <XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                ' Must be True for SOE_PrazoSis to be sent; otherwise a Date.MinValue default
                ' never reaches the wire.
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                ' No Specified flag pairs with this Integer, so 0 is sent whenever the caller
                ' never assigned it.
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        '''<remarks/>
        <XmlIgnoreAttribute()>  _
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
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                ' Read and written like any other Boolean; the class does not enforce or act on
                ' it.
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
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
        <XmlIgnoreAttribute()>  _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                ' Last of the paired flags; the properties without one (SES_Porta,
                ' SOE_CodOrganizacao, SOE_Matricula, SOE_TipoAutenticacao,
                ' SOE_VerificaAutorizacao) are always serialized.
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set
                Me.sOE_VincRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing, so setters work the same whether or not
        ''' anything is bound.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels through here with a literal name string; renaming a
        ''' property without updating its string leaves listeners watching a name that never fires.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for one outgoing argument, arg0, as the single child element of the message body for
    ''' this operation; it adds nothing beyond storage and change notification.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.example/")>  _
    Public Class obtemArquivoRepositorio
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to the argument object; the wrapper neither copies nor validates it.
        ''' </summary>
        Private arg0Field As documentumED
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As documentumED
            Get
                ' Returns the stored reference, so edits made through it change the object this
                ' wrapper will serialize.
                Return Me.arg0Field
            End Get
            Set
                ' Assigning Nothing is allowed; the element is then omitted from the output, since
                ' IsNullable is not set.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared per class rather than inherited, so each wrapper keeps its own subscriber list.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with the literal name "arg0", which must match the property name for bindings
            ' to update.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the result of a call, holding one element named return in the response message
    ''' body.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.example/")>  _
    Public Class incluiMensagemOperadorResponse
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the deserialized result; it stays Nothing if the response carried no return
        ''' element.
        ''' </summary>
        Private returnField As mensagemOperadorED
        
        '''<remarks/>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As mensagemOperadorED
            Get
                ' Callers should check for Nothing before using the result, because an absent
                ' element leaves this unset.
                Return Me.returnField
            End Get
            Set
                ' The brackets on the property name only escape the keyword for the compiler; the
                ' element name in the XML is plain return.
                Me.returnField = value
                ' The notification uses the unbracketed name, which is the name bindings see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as the other classes; nothing is raised during construction.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this instance, so a handler shared across several objects can tell which
            ' one changed.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
