' Defines the XML data types and WCF message contracts for a SOAP service with the operations
' altera, lista, desativa and inclui, together with the client proxy that calls them. Each typed
' method on GpnMotivoEncerramentoPenalidadeRNImplClient copies its arguments into a request
' message contract. It then sends that contract through the service contract interface to the
' ClientBase channel and hands back the return member of the response contract. Those contracts
' carry motivoEncerramentoPenalidadeED values, which XmlSerializer writes into the SOAP body under
' the service namespace with unqualified child elements. The data classes altera and sessionED
' keep each value in a private backing field and raise PropertyChanged from every setter, so
' attached listeners are told of each assignment.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnMotivoEncerramentoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for arg0; altera is the XML form of an element carrying a single
        ''' motivoEncerramentoPenalidadeED, and because the element is not marked nullable, Nothing
        ''' here makes XmlSerializer leave the arg0 element out entirely.
        ''' </summary>
        Private arg0Field As motivoEncerramentoPenalidadeED
        
        ''' <summary>
        ''' Order:=0 fixes arg0 as the first child element; once any member of a class uses Order,
        ''' XmlSerializer demands it on every serialized member, so a member added here needs an
        ''' Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As motivoEncerramentoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler reading arg0
                ' inside PropertyChanged already sees the new value.
                Me.arg0Field = value
                ' No comparison with the old value is made, so the event fires on every
                ' assignment, including one that stores the same value again.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Required by INotifyPropertyChanged; it stays Nothing until a handler is attached, and
        ''' RaiseEvent does nothing in that case.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can signal changes for members they add; listeners match the
        ''' name as a plain string, so it must equal the property name exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is the sender. XmlSerializer fills objects through these setters, so the event
            ' also fires while a message is read. A freshly created instance has no handlers at
            ' that point.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' sessionED holds a set of values the service can exchange; every property below follows
        ''' the altera pattern of storing into one of these fields and raising PropertyChanged with
        ''' its own name.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' SES_Porta has no companion Specified flag, so it is always serialized, and a port that
        ''' was never set goes out as 0.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Items are typed Object, so XmlSerializer writes each one with its runtime type and
        ''' throws if that type is not one it knows how to serialize.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Paired with sOE_CodRetornoField: XmlSerializer writes SOE_CodRetorno only when this flag
        ''' is True, and sets it True on reading when the element is present, so an absent value can
        ''' be told apart from 0.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_FuncRHEField As Integer
        
        ''' <summary>
        ''' Same Specified pairing as for SOE_CodRetorno, here governing whether SOE_FuncRHE is sent
        ''' or was received.
        ''' </summary>
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long maps to xs:long rather than xs:int; with no Specified flag, 0 is sent when the
        ''' value was never set.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Date values are written as xs:dateTime, but only when SOE_PrazoSisSpecified is True; a
        ''' date assigned without that flag is dropped from the XML.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        ''' <summary>
        ''' Like SES_Porta, SOE_CodOrganizacao, SOE_Matricula and SOE_VerificaAutorizacao, this
        ''' Integer lacks a Specified flag and so appears in every serialized sessionED.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with no Specified companion: it is always written, as false when never assigned.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers run from 0 to 27 across the element properties in schema sequence. Reusing
        ''' or shifting a number changes the order of elements the service receives, or makes
        ''' XmlSerializer reject the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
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
        ''' With no XmlArray wrapper the array is flattened: each item becomes its own SOE_Acoes
        ''' sibling element. IsNullable lets a Nothing item be written as an element marked xsi:nil
        ''' instead of being skipped.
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
                ' Assigning a value here does not touch SOE_CodRetornoSpecified; callers must set
                ' both, or the value never reaches the XML.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, while XmlSerializer still finds it through the
        ''' name pattern member name plus Specified; renaming either property silently breaks that
        ''' pairing.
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
        ''' Flattened like SOE_Acoes: an array of 3 items yields 3 consecutive SOE_Lista elements
        ''' placed between SOE_IndRHE (Order 9) and SOE_Matricula (Order 11).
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
        
        ''' <summary>
        ''' Controls whether SOE_NrDiasPrazoOpe is sent; with the flag False a day count of 30 is
        ''' still omitted.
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
        
        ''' <summary>
        ''' Controls emission of SOE_Usuario the same way; after reading a reply it tells whether
        ''' the service actually sent a value.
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
        ''' Each instance has its own event, so a handler attached to one sessionED hears only that
        ''' object's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class altera1
        
        ''' <summary>
        ''' altera1 is the request message contract for altera. Its wrapper element is named altera
        ''' in the service namespace, giving the body the same shape the altera XML type describes.
        ''' arg0 is its only body member, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoEncerramentoPenalidadeED
        
        ''' <summary>
        ''' Used by the typed altera method on the client, which assigns arg0 right after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given value as passed; Nothing is accepted here and simply yields an empty
        ''' request body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As motivoEncerramentoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class alteraResponse1
        
        ''' <summary>
        ''' return is bracketed because it is a keyword; the alteraResponse wrapper holds one return
        ''' element whose content is read into this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoEncerramentoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoEncerramentoPenalidadeED)
            MyBase.New
            ' After Me. the name return needs no brackets, since a member access cannot be read as
            ' the Return statement.
            Me.return = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaResponse
        
        ''' <summary>
        ''' Array member with an explicit element name: each item is its own return element under
        ''' listaResponse, so a reply with 2 records reads as two return elements and becomes a
        ''' 2-item array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As motivoEncerramentoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As motivoEncerramentoPenalidadeED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class desativaResponse1
        
        ''' <summary>
        ''' Response contract for desativa, with the same single return layout as alteraResponse1;
        ''' only the wrapper name differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoEncerramentoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoEncerramentoPenalidadeED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiResponse1
        
        ''' <summary>
        ''' Response contract for inclui, again one return element inside the incluiResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoEncerramentoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoEncerramentoPenalidadeED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class GpnMotivoEncerramentoPenalidadeRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl)
        Implements ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl
        
        ''' <summary>
        ''' Uses the one endpoint configured for the GpnMotivoEncerramentoPenalidadeRNImpl contract
        ''' in the application config; ClientBase throws if no endpoint or more than one matches.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint entry from config, which is needed when several entries share
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named config entry but replaces its address with the
        ''' given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client with no config lookup at all; binding and address must both come from
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's altera operation under a long name so the short name altera
        ''' stays free for the typed method below. EditorBrowsable Advanced hides it from ordinary
        ''' IntelliSense lists. It passes the message contract to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoEncerramentoPenalidadeWS_GpnMotivoEncerramentoPenalidadeRNImpl_altera(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.altera1) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.alteraResponse1 Implements ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl.altera
            ' WCF sends the request and waits for the reply here; communication errors and SOAP
            ' faults propagate as exceptions, as nothing in these methods catches them.
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Typed entry point for altera: wraps arg0 in altera1, sends it and returns the unwrapped
        ''' result.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED
            Dim inValue As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.altera1 = New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.altera1()
            inValue.arg0 = arg0
            ' The cast to the contract interface is what reaches the differently named
            ' implementing method, and through it the channel; without it no method named altera
            ' accepts an altera1.
            Dim retVal As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.alteraResponse1 = CType(Me,ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl).altera(inValue)
            ' Only the return member is handed back; the response wrapper object is discarded.
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Here the implementing method keeps the short name lista, since the typed overload
        ''' differs in parameters and both can share it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.lista1) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.listaResponse Implements ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Takes two arguments, the record arg0 and arg1 of type propriedadesLista, and copies both
        ''' into a single lista1 request.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED, ByVal arg1 As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.propriedadesLista) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED()
            Dim inValue As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.lista1 = New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast keeps the call pattern of the other methods; overload resolution on lista1
            ' would pick the same method either way.
            Dim retVal As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.listaResponse = CType(Me,ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl).lista(inValue)
            ' The array holds one entry per return element in the reply, so callers should check
            ' for Nothing or zero length before indexing.
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Implements the contract's desativa operation under a long name, leaving desativa free
        ''' for the typed method, and forwards the request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoEncerramentoPenalidadeWS_GpnMotivoEncerramentoPenalidadeRNImpl_desativa(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.desativa1) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.desativaResponse1 Implements ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Typed entry point for desativa with the same wrap, send and unwrap steps as altera.
        ''' </summary>
        Public Function desativa(ByVal arg0 As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED
            Dim inValue As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.desativa1 = New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.desativa1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.desativaResponse1 = CType(Me,ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl).desativa(inValue)
            ' The object returned is the one the service sent back, deserialized fresh, not the
            ' arg0 instance passed in.
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Implements the contract's inclui operation under a long name and forwards the inclui1
        ''' request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoEncerramentoPenalidadeWS_GpnMotivoEncerramentoPenalidadeRNImpl_inclui(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.inclui1) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.incluiResponse1 Implements ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Typed entry point for inclui, following the same steps as altera and desativa with
        ''' inclui1 and incluiResponse1.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED) As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED
            Dim inValue As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.inclui1 = New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.incluiResponse1 = CType(Me,ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl).inclui(inValue)
            ' Values the service fills in appear only on this returned object; the arg0 passed in
            ' is left as it was.
            Return retVal.return
        End Function
    End Class
End Namespace
