' Client-side SOAP plumbing: data types that XmlSerializer maps to and from XML, message wrappers
' that shape each operation's body, and a WCF client that sends them. A caller passes a
' kgid574DBloqueioED to GpnBloqueioRNImplClient.consultaBloqueiosAtivosCondutor, which wraps it in
' consultaBloqueiosAtivosCondutor1, sends it over the channel and returns the array taken out of
' consultaBloqueiosAtivosCondutorResponse. init goes out with no arguments and returns nothing.
' The XML-mapped types share one pattern: each property setter stores its backing field and then
' raises PropertyChanged with that property's own name, so bound listeners see every assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace GpnBloqueioWS
    
    ''' <summary>
    ''' Holds one session record as XML elements in the service namespace, written in the fixed
    ''' sequence set by each property's Order, 0 to 27. Value-type members that may be absent are
    ''' paired with an XmlIgnore'd ...Specified flag: XmlSerializer writes the element only when the
    ''' flag is True, and sets the flag to True when it reads the element back. Members with no such
    ''' flag, like SES_Porta or SOE_VerificaAutorizacao, are written every time, so an unset port
    ''' goes out as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://bloqueio.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field is changed through its property, and the property is what raises
        ''' PropertyChanged; writing a field directly inside the class would change the value with
        ''' no notification.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Integer with no Specified partner, so it is always serialized, 0 when never assigned.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Typed as Object, so XmlSerializer writes each entry with an xsi:type marker naming its
        ''' type, which it needs to rebuild the entry on reading.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Starts False, so a return code assigned without also setting this flag is left out of
        ''' the XML entirely.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Object array flattened into repeated elements, like sOE_AcoesField.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long with no Specified partner: 0 is written when no value was assigned.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Date cannot be Nothing, so sOE_PrazoSisFieldSpecified set to False is the only way to
        ''' send no date at all.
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
        ''' Boolean with no Specified partner, so False is written whenever the value was never set.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once any member carries Order, XmlSerializer requires Order on every serialized member
        ''' of the type, so a new element property needs its own number, the next being 28.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter makes no comparison.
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
        ''' Serialized on every call; nothing marks it as absent.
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
        ''' With no XmlArray wrapper the array is flattened: three entries become three sibling
        ''' SOE_Acoes elements placed between SES_Porta and SOE_CodOrganizacao. IsNullable makes a
        ''' Nothing entry appear as an element marked xsi:nil rather than being dropped.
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
        
        ''' <summary>
        ''' Written only when SOE_CodRetornoSpecified is True. After reading XML without this
        ''' element it stays 0 with the flag False, which is how a real 0 is told apart from a
        ''' missing value.
        ''' </summary>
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
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer links it to SOE_CodRetorno
        ''' purely by the name pattern member name plus Specified, so renaming either side breaks
        ''' the pairing.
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
        
        ''' <summary>
        ''' Pairs with SOE_FuncRHE by name, under the same rule as SOE_CodRetornoSpecified.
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
        
        ''' <summary>
        ''' Pairs with SOE_IndRHE by name; False keeps that element out of the XML.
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
        ''' Flattened like SOE_Acoes: entries become repeated SOE_Lista elements at position 10 in
        ''' the sequence.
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
        
        ''' <summary>
        ''' Written only when SOE_NrDiasPrazoOpeSpecified is True; a count of 0 is still sent if the
        ''' flag is set.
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
        ''' Written as an xs:dateTime value. When the flag is False nothing is written, and after
        ''' reading XML without the element the property keeps Date's default, January 1 of year 1.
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
        ''' Must be set to True along with SOE_PrazoSis for the date to be sent.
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
        ''' Example: setting SOE_Usuario = 42 alone sends nothing for it; setting
        ''' SOE_UsuarioSpecified = True as well writes an SOE_Usuario element holding 42.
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
        ''' Always written, as true or false, at position 26.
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
        ''' Last element in the sequence, present only when SOE_VincRHESpecified is True.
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
        ''' Event required by INotifyPropertyChanged; in VB, RaiseEvent does nothing when no handler
        ''' is attached, so setters work without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can announce their own property names; the name passed is not
        ''' checked against any real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries no data: an empty XML type in the service namespace, keeping only the same
    ''' notification plumbing as the other types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://bloqueio.gpn.det.teltalix.com/")>  _
    Public Class initResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty XML type like initResponse; the client's init call takes no arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://bloqueio.gpn.det.teltalix.com/")>  _
    Public Class init
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XmlSerializer shape holding the single operation argument arg0 as an unqualified element;
    ''' the message contract below uses the same element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://bloqueio.gpn.det.teltalix.com/")>  _
    Public Class consultaBloqueiosAtivosCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As kgid574DBloqueioED
        
        ''' <summary>
        ''' Order 0 makes arg0 the first and only element of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgid574DBloqueioED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the operation: IsWrapped places arg0 inside a
    ''' consultaBloqueiosAtivosCondutor element in the service namespace, while the Unqualified form
    ''' leaves arg0 itself without a namespace. Passing x produces that wrapper containing one arg0
    ''' element built from x.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaBloqueiosAtivosCondutor", WrapperNamespace:="http://bloqueio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaBloqueiosAtivosCondutor1
        
        ''' <summary>
        ''' A public field rather than a property, so assigning it raises no notification; Order 0
        ''' makes it the first body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://bloqueio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgid574DBloqueioED
        
        ''' <summary>
        ''' Leaves arg0 Nothing; the serializer needs a parameterless constructor to build an
        ''' instance before filling its members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument as given, without copying or checking it.
        ''' </summary>
        Public Sub New(ByVal arg0 As kgid574DBloqueioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message: the consultaBloqueiosAtivosCondutorResponse wrapper holds zero or more
    ''' return elements, each mapped to one kgid574DBloqueioED, so a reply with three of them yields
    ''' an array of length 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaBloqueiosAtivosCondutorResponse", WrapperNamespace:="http://bloqueio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaBloqueiosAtivosCondutorResponse
        
        ''' <summary>
        ''' Brackets escape the keyword Return so it can name the field, while the XmlElement
        ''' attribute sets the element name on the wire to return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://bloqueio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As kgid574DBloqueioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As kgid574DBloqueioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy: ClientBase supplies creating, opening and closing the channel, and this class
    ''' turns the operations of GpnBloqueioRNImpl into plain method calls. Each instance owns one
    ''' channel and is IDisposable through ClientBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnBloqueioRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnBloqueioRNImpl)
        Implements GpnBloqueioRNImpl
        
        ''' <summary>
        ''' Takes binding and address from the one endpoint configured for this contract in the
        ''' application configuration; ClientBase throws if more than one endpoint matches and none
        ''' is named.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element with this name from configuration, using its binding and
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding but replaces its configured address with
        ''' remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration: binding and address are both supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the interface operation, hidden from IntelliSense by
        ''' EditorBrowsable Advanced; it hands the full message object to Channel, which ClientBase
        ''' creates on first access.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnBloqueioWS_GpnBloqueioRNImpl_consultaBloqueiosAtivosCondutor(ByVal request As consultaBloqueiosAtivosCondutor1) As consultaBloqueiosAtivosCondutorResponse Implements GpnBloqueioRNImpl.consultaBloqueiosAtivosCondutor
            Return MyBase.Channel.consultaBloqueiosAtivosCondutor(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: packs arg0 into a request message, calls the interface method through
        ''' the CType cast, the only route to the differently named implementation, and returns just
        ''' the array from the response. Nothing here catches errors, so any WCF exception from the
        ''' call reaches the caller unchanged.
        ''' </summary>
        Public Function consultaBloqueiosAtivosCondutor(ByVal arg0 As kgid574DBloqueioED) As kgid574DBloqueioED()
            Dim inValue As consultaBloqueiosAtivosCondutor1 = New consultaBloqueiosAtivosCondutor1()
            inValue.arg0 = arg0
            Dim retVal As consultaBloqueiosAtivosCondutorResponse = CType(Me,GpnBloqueioRNImpl).consultaBloqueiosAtivosCondutor(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Sends the init operation through the channel with no arguments; the caller receives no
        ''' result.
        ''' </summary>
        Public Sub init() Implements GpnBloqueioRNImpl.init
            MyBase.Channel.init
        End Sub
    End Class
End Namespace
