' Declares SOAP message and data shapes for a remote service, plus a client proxy that calls it
' through WCF. Each plain method on GpnMotivoCancelamentoJulgamentoRNImplClient packs its
' arguments into a request wrapper such as inclui1 or lista1. It then calls the matching interface
' member through a cast, and that member forwards the wrapper to MyBase.Channel. The reply wrapper
' comes back the same way, and its [return] field is handed to the caller; altera and desativa
' return nothing. consultaSimples and sessionED are XmlSerializer data classes that raise
' PropertyChanged on every assignment. The only state a client instance holds is the channel it
' inherits from ClientBase.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ComponentModel


Namespace GpnMotivoCancelamentoJulgamentoWS
    
    ''' <summary>
    ''' Serializable holder for one motivoCancelamentoJulgamentoED under the element name arg0.
    ''' XmlType places the type in the service namespace, so XmlSerializer matches it against that
    ''' schema type rather than the CLR name. The client proxy below builds its consultaSimples
    ''' requests from consultaSimples1, not from this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0; it stays Nothing until assigned, and XmlSerializer leaves out a
        ''' Nothing reference element unless IsNullable is set, which it is not here.
        ''' </summary>
        Private arg0Field As motivoCancelamentoJulgamentoED
        
        ''' <summary>
        ''' Unqualified form writes &lt;arg0&gt; with no namespace prefix, even though the enclosing
        ''' type is namespaced. Order 0 fixes its position in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As motivoCancelamentoJulgamentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The event fires on every assignment, including one that stores the same value
                ' again, so listeners can receive repeated notifications for no actual change.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Backing event for INotifyPropertyChanged; binding frameworks subscribe to it and re-read
        ''' the named property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' before anyone subscribes. The argument must be the exact property name for listeners to
        ''' re-read the right member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat bag of session and logon values that XmlSerializer writes as an ordered sequence of
    ''' unqualified elements, Order 0 through 27. Each value-type member that may be absent from the
    ''' XML has a paired *Specified Boolean. Each setter, including those of the *Specified flags,
    ''' raises PropertyChanged with its own name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed string fields need no *Specified partner, because XmlSerializer omits a
        ''' Nothing string element altogether.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Int32 with no *Specified partner, so it is always written, as 0 when never set.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Holds arbitrary objects; XmlSerializer can only write items whose runtime types it
        ''' knows, and it tags each item with xsi:type.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' The *Specified fields default to False, so the matching value element is left out of the
        ''' XML until the caller sets the flag to True.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Date field defaults to DateTime.MinValue; that value reaches the wire only when
        ''' SOE_PrazoSisFieldSpecified is True.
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
        
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Order values 0..27 must stay unique and ascending in declaration order, because
        ''' XmlSerializer emits and expects elements in that order.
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
        
        ''' <summary>
        ''' Always serialized, with no *Specified gate, so an unset port is sent as 0 rather than
        ''' omitted.
        ''' </summary>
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
        ''' XmlElement on an array writes each item as a repeated &lt;SOE_Acoes&gt; sibling with no
        ''' wrapping element. IsNullable makes a Nothing item appear as an element marked xsi:nil
        ''' instead of vanishing. A Nothing array writes no elements at all.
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
        
        ''' <summary>
        ''' Always sent, with no *Specified gate, so 0 is indistinguishable on the wire from an
        ''' organization code that was never set.
        ''' </summary>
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
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer reads it to decide whether
        ''' to write SOE_CodRetorno, and sets it to True when that element is present on input.
        ''' Example: set SOE_CodRetorno = 5 but leave this False, and no &lt;SOE_CodRetorno&gt;
        ''' element is produced.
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
        
        ''' <summary>
        ''' Gated by SOE_FuncRHESpecified; assigning a value here does not set the flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Must be set to True by the caller for SOE_FuncRHE to be serialized; it is a separate
        ''' property, with its own change notification.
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
        ''' Same repeated-sibling, nil-capable array layout as SOE_Acoes, at position 10.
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
        
        ''' <summary>
        ''' Int64 element with no *Specified gate, always written, as 0 when unset.
        ''' </summary>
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
        
        ''' <summary>
        ''' Gated by SOE_NrDiasPrazoOpeSpecified, the same way SOE_CodRetorno is gated.
        ''' </summary>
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
        ''' Serialized as an xs:dateTime only when SOE_PrazoSisSpecified is True. Otherwise the
        ''' element is omitted, and on input the property keeps its default when the element is
        ''' absent.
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
        
        ''' <summary>
        ''' XmlSerializer sets this to True on deserialization when &lt;SOE_PrazoSis&gt; is present,
        ''' which lets callers tell a real date from the default.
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
        
        ''' <summary>
        ''' Gated by SOE_UsuarioSpecified; without that flag a user value of 0 and an absent user
        ''' look the same to the caller.
        ''' </summary>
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
        
        ''' <summary>
        ''' Boolean with no *Specified gate, so it is always written, as false when unset.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last gated pair in the sequence, at Order 27; new elements would need Order 28 or higher
        ''' to keep the ascending sequence intact.
        ''' </summary>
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
        ''' Same notification contract as in consultaSimples. Subscribers receive the property name
        ''' passed by each setter, *Specified flags included.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all 38 setters; a misspelled name here would silently break bindings for that
        ''' member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for consultaSimples. IsWrapped makes WCF expect a body element named
    ''' consultaSimplesResponse in the service namespace, holding the members below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' The single reply value, read from an unqualified child element named return. It is left
        ''' Nothing if that element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoCancelamentoJulgamentoED
        
        ''' <summary>
        ''' WCF needs a parameterless constructor to build the message object before it fills in the
        ''' body member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor used when a reply is built in code; it only stores the
        ''' reference.
        ''' </summary>
        Public Sub New(ByVal [return] As motivoCancelamentoJulgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper with no body members, so the alteraResponse element carries nothing back to
    ''' the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for inclui, serialized as an &lt;inclui&gt; body element with one
    ''' unqualified arg0 child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        ''' <summary>
        ''' Filled by the client's inclui method before the call is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancelamentoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancelamentoJulgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for inclui, carrying back one motivoCancelamentoJulgamentoED in
    ''' &lt;return&gt;.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoCancelamentoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoCancelamentoJulgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for desativa, with the same single-arg0 shape as inclui1 but a different
    ''' wrapper element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativa1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancelamentoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancelamentoJulgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for desativa; a successful call yields no data, only the absence of a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for lista, with two ordered body members: the record used as a filter or
    ''' template (arg0), then the list options (arg1).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancelamentoJulgamentoED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0 inside the &lt;lista&gt; element; swapping the Order
        ''' values would change the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancelamentoJulgamentoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for lista; unlike the other replies, its body member is an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' XmlElement("return") on an array writes each record as a repeated &lt;return&gt;
        ''' sibling. An empty reply deserializes to Nothing rather than to an empty array, so
        ''' callers should check for Nothing before iterating.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As motivoCancelamentoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As motivoCancelamentoJulgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the service contract. ClientBase supplies the channel, and this class adds
    ''' typed methods over it. Each operation has two members: an interface member that forwards a
    ''' wrapper message to MyBase.Channel, and a plain public method that builds the wrapper and
    ''' unpacks the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnMotivoCancelamentoJulgamentoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnMotivoCancelamentoJulgamentoWS.GpnMotivoCancelamentoJulgamentoRNImpl)
        Implements ZALVORO.GpnMotivoCancelamentoJulgamentoWS.GpnMotivoCancelamentoJulgamentoRNImpl
        
        ''' <summary>
        ''' Uses the endpoint configuration for this contract found in the application config; WCF
        ''' throws if it finds none, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, keeping its address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and behaviour but replaces its address with the given
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, without reading endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract member. EditorBrowsable Advanced hides it from
        ''' normal IntelliSense, steering callers to the unwrapped overload below. It sends the
        ''' wrapper as is and returns the raw reply wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoCancelamentoJulgamentoWS_GpnMotivoCancelamentoJulgamentoRNImpl_consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1 Implements GpnMotivoCancelamentoJulgamentoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a consultaSimples1 request and returns the record from the reply; the
        ''' result is Nothing when the reply lacks a &lt;return&gt; element.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As motivoCancelamentoJulgamentoED) As motivoCancelamentoJulgamentoED
            Dim inValue As consultaSimples1 = New consultaSimples1()
            inValue.arg0 = arg0
            ' The cast is needed because this member is implemented under a different public name;
            ' calling through the interface reaches the forwarding member above rather than this
            ' overload.
            Dim retVal As consultaSimplesResponse1 = CType(Me,GpnMotivoCancelamentoJulgamentoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the altera wrapper unchanged over the channel; any SOAP fault or communication
        ''' error surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoCancelamentoJulgamentoWS_GpnMotivoCancelamentoJulgamentoRNImpl_altera(ByVal request As altera1) As alteraResponse1 Implements GpnMotivoCancelamentoJulgamentoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 for alteration. The reply wrapper has no members, so nothing is returned, and
        ''' failure is reported only by exceptions from the channel.
        ''' </summary>
        Public Sub altera(ByVal arg0 As motivoCancelamentoJulgamentoED)
            Dim inValue As altera1 = New altera1()
            inValue.arg0 = arg0
            ' retVal is assigned but never read, because alteraResponse1 carries no data.
            Dim retVal As alteraResponse1 = CType(Me,GpnMotivoCancelamentoJulgamentoRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Raw contract member for inclui, hidden from normal IntelliSense like the other
        ''' forwarding members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoCancelamentoJulgamentoWS_GpnMotivoCancelamentoJulgamentoRNImpl_inclui(ByVal request As inclui1) As incluiResponse1 Implements GpnMotivoCancelamentoJulgamentoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 for insertion and returns the record the service sends back, which may differ
        ''' from the one passed in.
        ''' </summary>
        Public Function inclui(ByVal arg0 As motivoCancelamentoJulgamentoED) As motivoCancelamentoJulgamentoED
            Dim inValue As inclui1 = New inclui1()
            inValue.arg0 = arg0
            Dim retVal As incluiResponse1 = CType(Me,GpnMotivoCancelamentoJulgamentoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Raw contract member for desativa; it passes the wrapper straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnMotivoCancelamentoJulgamentoWS_GpnMotivoCancelamentoJulgamentoRNImpl_desativa(ByVal request As desativa1) As desativaResponse1 Implements GpnMotivoCancelamentoJulgamentoRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 to desativa. As with altera, the empty reply is discarded, and only
        ''' exceptions signal failure.
        ''' </summary>
        Public Sub desativa(ByVal arg0 As motivoCancelamentoJulgamentoED)
            Dim inValue As desativa1 = New desativa1()
            inValue.arg0 = arg0
            Dim retVal As desativaResponse1 = CType(Me,GpnMotivoCancelamentoJulgamentoRNImpl).desativa(inValue)
        End Sub
        
        ''' <summary>
        ''' For lista the public name matches the interface member, so this overload and the one
        ''' below differ only by parameter list. A call with a lista1 argument binds here and goes
        ''' straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As lista1) As listaResponse Implements GpnMotivoCancelamentoJulgamentoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Packs both arguments into a lista1, in Order 0 then 1, and returns the deserialized
        ''' array. The result may be Nothing when the service returns no &lt;return&gt; elements.
        ''' </summary>
        Public Function lista(ByVal arg0 As motivoCancelamentoJulgamentoED, ByVal arg1 As propriedadesLista) As motivoCancelamentoJulgamentoED()
            Dim inValue As lista1 = New lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast forces the lista1 overload through the interface, so the call goes to the
            ' channel instead of back into this method.
            Dim retVal As listaResponse = CType(Me,GpnMotivoCancelamentoJulgamentoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
