' Defines the XML data types, the wrapped SOAP message classes and the WCF client that call a
' remote service with four operations: lista, altera, consultaSimples and inclui. Each public
' client method puts its argument into a request message class and hands it to the channel through
' the TemTipoHistoricoSoap interface. For every operation except altera, it then reads the
' [return] member of the matching response class. sessionED only holds values: each setter stores
' its value and then raises PropertyChanged, and a Boolean Specified companion decides whether
' some value-type elements are written at all. The record types sitTemTipoHistoricoED and
' sitTemTipoHistoricoPesqED travel inside these messages.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTemTipoHistoricoWS
    
    ''' <summary>
    ''' Session data exchanged as an XML type in the service's schema namespace, while every child
    ''' element is Unqualified, so child element names carry no namespace. No property validates,
    ''' trims or converts what it receives, so whatever a caller or the incoming XML supplies is
    ''' kept as is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlSerializer ignores these private fields and reads and writes through the public
        ''' properties, so every value read from XML passes through a setter and raises
        ''' PropertyChanged once.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' An Object array, so each item is written with an xsi:type naming its runtime type.
        ''' Primitive values round-trip, but an item of a class the serializer was not built to know
        ''' fails when the message is written.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Companion flag for the Integer above. An Integer can never be Nothing, so this flag is
        ''' the only way to tell a missing element from a real 0.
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
        ''' A Long with no Specified companion, so the element is always written, as 0 when never
        ''' set.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' A Date starts as Date.MinValue and is only written when its Specified flag below is
        ''' True.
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
        ''' A Boolean with no companion flag, so False is sent explicitly rather than left out.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes each element's position in the XML sequence. XmlSerializer demands that once
        ''' one member uses Order, all serialized members do, so a new property needs its own unused
        ''' Order value, and changing a number changes the wire format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = Value
                ' The value is stored before the event so handlers that read the property see the
                ' new value. The event fires even when the same value is assigned again.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = Value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' With no XmlArray wrapper, the array is flattened: each item becomes its own SOE_Acoes
        ''' element directly inside the session element. IsNullable lets a Nothing item appear as an
        ''' xsi:nil element instead of being dropped. An empty array and Nothing both produce no
        ''' elements, so after a round trip the reader gets Nothing in both cases.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = Value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer has no Specified companion and is always written, so an unset value travels
        ''' as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = Value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this property does not touch SOE_CodRetornoSpecified. A caller must set both,
        ''' or the value never reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = Value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, but XmlSerializer still honours the
        ''' XxxSpecified naming pattern. When the flag is False, the SOE_CodRetorno element is
        ''' skipped on output, and on input the serializer sets it True only when the element is
        ''' present. For example, SOE_CodRetorno = 7 with this flag left False sends no
        ''' SOE_CodRetorno element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' Setting the flag leaves the value untouched, so True with an unset
                ' SOE_CodRetorno sends 0.
                Me.sOE_CodRetornoFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = Value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = Value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag follows the same pattern for SOE_FuncRHE: it gates the element on output and
        ''' reports its presence on input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = Value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = Value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates SOE_IndRHE the same way. False means the element was missing and the Integer reads
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                Me.sOE_IndRHEFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like SOE_Acoes, as repeated SOE_Lista elements at position 9 of the sequence,
        ''' with nil allowed for Nothing items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = Value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent on every message because it has no Specified flag. A Long also widens the range
        ''' beyond the Integer members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = Value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = Value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = Value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = Value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates SOE_NrDiasPrazoOpe. Without it set to True, a day count of 0 and an unsent day
        ''' count look the same to the receiver.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set
                Me.sOE_OrgSCAField = Value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date only reaches the XML when SOE_PrazoSisSpecified is True. Otherwise the default
        ''' Date.MinValue stays local.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = Value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        ''' <summary>
        ''' Check this flag before relying on SOE_PrazoSis after deserialization. False means the
        ''' element was absent and the Date still holds Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = Value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = Value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = Value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = Value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set
                Me.sOE_TicketUnisysField = Value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, with no companion flag, so an unset value goes out as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = Value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = Value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set
                Me.sOE_UfDocLogonField = Value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = Value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates SOE_Usuario on output and tells, after reading, whether the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No companion flag, so False is written explicitly and a reader cannot tell it from an
        ''' unset value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = Value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = Value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property
        
        ''' <summary>
        ''' Last companion flag. It gates SOE_VincRHE, the element at Order 26, the end of the
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set
                Me.sOE_VincRHEFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here never reach the XML, because XmlSerializer only handles public
        ''' fields and properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this with a literal name string. Renaming a property without changing
        ''' its literal would notify under the old name. Being Protected, it is also available to
        ''' subclasses.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work the same with
            ' or without subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for lista. IsWrapped places the body inside one lista element in the service
    ''' namespace, holding the search object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        ''' <summary>
        ''' The only body member. Its field name becomes the element name, so renaming the field
        ''' changes what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoHistoricoPesqED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoPesqED
        
        ''' <summary>
        ''' Creates an empty message that the client's lista method fills afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only stores the argument; Nothing is accepted and passed along as is.
        ''' </summary>
        Public Sub New(ByVal tipoHistoricoPesqED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoPesqED)
            MyBase.New
            Me.tipoHistoricoPesqED = tipoHistoricoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper listaResponse. Its single return element carries the search object the service
    ''' sends back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse1
        
        ''' <summary>
        ''' [return] is bracketed because Return is a VB keyword; on the wire the element is named
        ''' return. If the reply lacks it, the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for altera, wrapping one sitTemTipoHistoricoED in an altera element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED)
            MyBase.New
            Me.tipoHistoricoED = tipoHistoricoED
        End Sub
    End Class
    
    ''' <summary>
    ''' The altera reply has no body member, so only the empty alteraResponse wrapper comes back and
    ''' the caller receives nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSimples. It sends the same record type that the reply returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED)
            MyBase.New
            Me.tipoHistoricoED = tipoHistoricoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSimples, holding the record the service sends back as return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for inclui, wrapping the record to add.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED)
            MyBase.New
            Me.tipoHistoricoED = tipoHistoricoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for inclui. The client's inclui method returns this object, not the argument it sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy. ClientBase supplies the channel, endpoint and lifecycle, and this class
    ''' implements the service interface by forwarding to that channel. Each operation appears
    ''' twice: a hidden method that takes and returns whole message objects, and a public method
    ''' that takes the bare record. Instances hold a channel and follow ClientBase's Open, Close and
    ''' Abort lifecycle.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class TemTipoHistoricoSoapClient
        Inherits System.ServiceModel.ClientBase(Of FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap)
        Implements FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap
        
        ''' <summary>
        ''' Reads the endpoint for this contract from configuration. It fails when none or more than
        ''' one is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint configuration but replaces its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but takes the address as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation; EditorBrowsable Advanced hides it from IntelliSense.
        ''' It sends the whole request message and returns the raw response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTemTipoHistoricoWS_TemTipoHistoricoSoap_lista(ByVal request As FENROREL.SitTemTipoHistoricoWS.lista1) As FENROREL.SitTemTipoHistoricoWS.listaResponse1 Implements FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap.lista
            ' Getting Channel creates the channel on first use. Nothing here catches exceptions,
            ' so transport errors, timeouts and service faults reach the caller unchanged.
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of lista: a search object goes in, and the search object the service
        ''' replies with comes out.
        ''' </summary>
        Public Function lista(ByVal tipoHistoricoPesqED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoPesqED) As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoPesqED
            Dim inValue As FENROREL.SitTemTipoHistoricoWS.lista1 = New FENROREL.SitTemTipoHistoricoWS.lista1()
            inValue.tipoHistoricoPesqED = tipoHistoricoPesqED
            ' Casting Me to the interface reaches the interface method, whose public name here
            ' differs. The call therefore lands in the forwarding method above and goes to the
            ' channel.
            Dim retVal As FENROREL.SitTemTipoHistoricoWS.listaResponse1 = CType(Me,FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap).lista(inValue)
            ' Nothing when the reply carries no return element.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the altera request message straight to the channel, like the other hidden
        ''' methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTemTipoHistoricoWS_TemTipoHistoricoSoap_altera(ByVal request As FENROREL.SitTemTipoHistoricoWS.altera1) As FENROREL.SitTemTipoHistoricoWS.alteraResponse1 Implements FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' A Sub, because alteraResponse1 has no content to hand back.
        ''' </summary>
        Public Sub altera(ByVal tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED)
            Dim inValue As FENROREL.SitTemTipoHistoricoWS.altera1 = New FENROREL.SitTemTipoHistoricoWS.altera1()
            inValue.tipoHistoricoED = tipoHistoricoED
            ' The call blocks until the reply arrives, or until the binding's timeout raises an
            ' exception.
            Dim retVal As FENROREL.SitTemTipoHistoricoWS.alteraResponse1 = CType(Me,FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden forwarding method for consultaSimples. It is reached through the interface cast
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTemTipoHistoricoWS_TemTipoHistoricoSoap_consultaSimples(ByVal request As FENROREL.SitTemTipoHistoricoWS.consultaSimples1) As FENROREL.SitTemTipoHistoricoWS.consultaSimplesResponse1 Implements FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Sends a record and returns the record from the reply. Nothing writes back into
        ''' tipoHistoricoED, so the caller must use the returned object.
        ''' </summary>
        Public Function consultaSimples(ByVal tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED) As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED
            Dim inValue As FENROREL.SitTemTipoHistoricoWS.consultaSimples1 = New FENROREL.SitTemTipoHistoricoWS.consultaSimples1()
            inValue.tipoHistoricoED = tipoHistoricoED
            Dim retVal As FENROREL.SitTemTipoHistoricoWS.consultaSimplesResponse1 = CType(Me,FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTemTipoHistoricoWS_TemTipoHistoricoSoap_inclui(ByVal request As FENROREL.SitTemTipoHistoricoWS.inclui1) As FENROREL.SitTemTipoHistoricoWS.incluiResponse1 Implements FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps the new record, sends it and returns the record found in incluiResponse1.
        ''' </summary>
        Public Function inclui(ByVal tipoHistoricoED As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED) As FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED
            Dim inValue As FENROREL.SitTemTipoHistoricoWS.inclui1 = New FENROREL.SitTemTipoHistoricoWS.inclui1()
            inValue.tipoHistoricoED = tipoHistoricoED
            Dim retVal As FENROREL.SitTemTipoHistoricoWS.incluiResponse1 = CType(Me,FENROREL.SitTemTipoHistoricoWS.TemTipoHistoricoSoap).inclui(inValue)
            ' Nothing when the reply carries no return element.
            Return retVal.[return]
        End Function
    End Class
End Namespace
