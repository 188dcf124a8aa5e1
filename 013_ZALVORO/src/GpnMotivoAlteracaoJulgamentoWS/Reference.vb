' Provides a WCF client for a SOAP service with four operations, inclui, desativa, lista and
' altera, each taking a motivoAlteracaoJulgamentoED. A call starts in one of the client's plain
' methods, which packs its arguments into a wrapped message class. It then passes through the
' explicit contract method to ClientBase's Channel. The reply wrapper is unpacked into a return
' value, or simply awaited when it has no body. sessionED is a separate XML data class: its
' elements are ordered, optional value types have paired Specified flags, and every setter raises
' PropertyChanged. Option Strict Off lets late-bound and narrowing conversions compile without
' errors.
Option Strict Off
Option Explicit On

Namespace GpnMotivoAlteracaoJulgamentoWS
    
    ''' <summary>
    ''' Serializable XML data type whose elements are written unqualified, under the type's
    ''' namespace, in the fixed Order 0 to 27. Each setter stores the value and then raises
    ''' PropertyChanged with the property's own name. Binding code therefore sees every assignment,
    ''' including those XmlSerializer makes while reading a message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold the raw values. Reference-typed ones start as Nothing, and
        ''' XmlSerializer then leaves them out of the XML. Value-typed ones start at 0, False or
        ''' Date.MinValue and are written unless a Specified flag says otherwise.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' SES_Porta has no Specified flag, so it is always sent; an unset port goes out as 0.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Items may be of any runtime type, but an item whose type the serializer does not know
        ''' makes serialization fail.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Each FieldSpecified flag pairs with the value field above it and defaults to False. The
        ''' paired element is omitted from outgoing XML until a caller sets the flag to True.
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
        ''' A Long with no Specified flag, so it is always serialized, as 0 when unset.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue; while PrazoSisSpecified is False that default is never
        ''' sent.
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
        ''' A Boolean with no Specified flag, so it always travels, as false when unset.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer requires Order on all serialized members or on none, and it writes and
        ''' expects elements in this sequence. Inserting a member therefore means renumbering the
        ''' ones after it to match the service's element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                ' Raised after the store and without comparing old and new values, so assigning
                ' the same value still notifies. The string must match the property name for
                ' listeners that filter by name.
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
        
        ''' <summary>
        ''' The array is written flat as repeated SOE_Acoes elements with no wrapper. IsNullable
        ''' makes Nothing items go out as xsi:nil elements, and a Nothing array writes no elements
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it when writing to decide
        ''' whether SOE_CodRetorno is emitted, and sets it to True when a message it reads contains
        ''' that element. Example: setting SOE_CodRetorno to 5 alone sends nothing; also setting
        ''' SOE_CodRetornoSpecified to True sends 5.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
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
        ''' Same flat, nillable layout as SOE_Acoes, under the element name SOE_Lista.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Written as an xsd:dateTime, and only when SOE_PrazoSisSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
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
        ''' INotifyPropertyChanged event; when no handler is attached, RaiseEvent does nothing, so
        ''' setters work without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter, and Protected so a derived class can raise notifications for
        ''' members it adds. Handlers run synchronously on the setter's thread, so an exception
        ''' thrown by a handler surfaces from the property assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for inclui. IsWrapped makes WCF place arg0 inside an inclui element in the
    ''' service namespace rather than sending it bare in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        ''' <summary>
        ''' Order 0 places arg0 first in the wrapper, and Unqualified writes its element name
        ''' without a namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoAlteracaoJulgamentoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing for code that fills the field afterwards, as the client's inclui
        ''' does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoAlteracaoJulgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for inclui. The result arrives in the member named return, bracketed because
    ''' Return is a VB keyword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoAlteracaoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoAlteracaoJulgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' desativa request wrapper, the same shape as inclui1 but wrapped in a desativa element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativa1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoAlteracaoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoAlteracaoJulgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' desativaResponse has no body members, so the reply carries only the empty wrapper element
    ''' and nothing can be handed back to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' lista sends two ordered parts: the motivoAlteracaoJulgamentoED arg0 first and the
    ''' propriedadesLista arg1 second. Swapping the Order values changes the XML the service
    ''' receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoAlteracaoJulgamentoED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoAlteracaoJulgamentoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' The XmlElement name makes each array item a separate return element placed directly
        ''' inside the listaResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As motivoAlteracaoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As motivoAlteracaoJulgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Like desativaResponse, this reply has no body, so altera returns nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client over ClientBase, whose Channel is the proxy ClientBase builds from the endpoint
    ''' settings. Each operation has a message-level method implementing the contract and a plain
    ''' overload that packs and unpacks the wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnMotivoAlteracaoJulgamentoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl)
        Implements ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract in the application configuration
        ''' file; construction fails if there is none, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named endpoint but sends to remoteAddress instead
        ''' of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration file lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract's inclui under another name, kept out of normal
        ''' IntelliSense by EditorBrowsable Advanced. It forwards the wrapper unchanged to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoAlteracaoJulgamentoWS_GpnMotivoAlteracaoJulgamentoRNImpl_inclui(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.inclui1) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.incluiResponse1 Implements ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl.inclui
            ' The first call through Channel opens the client if it is not already open; transport
            ' failures, timeouts and SOAP faults surface here as exceptions.
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in an inclui1, sends it and returns the reply's return member; a reply
        ''' without that element yields Nothing.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED
            Dim inputMessage As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.inclui1 = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.inclui1()
            inputMessage.arg0 = arg0
            ' Casting Me to the contract interface reaches the explicit implementation, because
            ' its name on the class differs from inclui.
            Dim retVal As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.incluiResponse1 = CType(Me,ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl).inclui(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoAlteracaoJulgamentoWS_GpnMotivoAlteracaoJulgamentoRNImpl_desativa(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.desativa1) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.desativaResponse1 Implements ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 as a desativa request and waits for the empty reply. Errors come back only as
        ''' exceptions, since the reply holds no data.
        ''' </summary>
        Public Sub desativa(ByVal arg0 As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED)
            Dim inputMessage As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.desativa1 = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.desativa1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.desativaResponse1 = CType(Me,ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl).desativa(inputMessage)
        End Sub
        
        ''' <summary>
        ''' The message-level lista is public under its contract name, so it coexists with the
        ''' overload below. Calls are told apart by argument types: one lista1 versus two records.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.lista1) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.listaResponse Implements ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Packs both arguments in order and returns the reply's array, one element per return item
        ''' received.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED, ByVal arg1 As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.propriedadesLista) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED()
            Dim inputMessage As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.lista1 = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.lista1()
            inputMessage.arg0 = arg0
            inputMessage.arg1 = arg1
            Dim retVal As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.listaResponse = CType(Me,ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl).lista(inputMessage)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as inclui, applied to altera; altera1 is the request wrapper the
        ''' contract defines for this operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoAlteracaoJulgamentoWS_GpnMotivoAlteracaoJulgamentoRNImpl_altera(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.altera1) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.alteraResponse1 Implements ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Like desativa, this waits for an empty reply and reports failures only by exception.
        ''' </summary>
        Public Sub altera(ByVal arg0 As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED)
            Dim inputMessage As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.altera1 = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.altera1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.alteraResponse1 = CType(Me,ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl).altera(inputMessage)
        End Sub
    End Class
End Namespace
