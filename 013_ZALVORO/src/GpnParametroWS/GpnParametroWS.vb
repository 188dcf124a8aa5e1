' Defines the XML message shapes used with a parameter web service: a session record, a wrapper
' holding one parametroED as arg0, two wrappers that hold a record under an element named return,
' and a parameter value record. Each class keeps its data in private fields behind public
' properties, and every setter writes the field and then calls RaisePropertyChanged, so bound
' views and listeners see each assignment. XmlSerializer reads the element attributes to fix
' element names, namespace form and order. It uses each companion Specified flag to decide whether
' an optional value-type element is written, or to record that it was present. Records nest: a
' valorParametroED carries a sessionED in dadosSessao plus a parametroED, and
' incluiValorParametroResponse carries a whole valorParametroED.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnParametroWS

    ''' <summary>
    ''' The XmlType namespace applies to the type as a whole, while Form Unqualified on each
    ''' property writes the child elements without a namespace prefix; mixing the two up changes the
    ''' XML the service sees. Serializable permits field-level serialization. DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Free text; a reference type, so it needs no Specified flag and Nothing simply leaves the
        ''' element out.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' A plain Integer with no Specified partner, so the port element is always serialized, as
        ''' 0 when never assigned.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Held as Object() so items of any type the serializer can handle may be carried; Nothing
        ''' means no SOE_Acoes elements are written.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' No Specified partner, so this code is always written, even when it is still the default
        ''' 0.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Pairs with sOE_CodRetornoField. It starts False, so the return code stays out of the XML
        ''' until the flag is set, whatever the code's value.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        ''' <summary>
        ''' Optional like the return code: it only reaches the XML when its flag below is True.
        ''' </summary>
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long with no Specified flag, so it is always written, as 0 by default.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        ''' <summary>
        ''' Optional count; its flag below separates a real 0 from no value sent.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue; it only matters on the wire when sOE_PrazoSisFieldSpecified
        ''' is True.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        ''' <summary>
        ''' Integer without a Specified flag, so it always appears in the XML.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean without a Specified flag, so False is written explicitly rather than omitted.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers 0 to 27 fix the element sequence the serializer writes and expects to
        ''' read. XmlSerializer requires that once any member uses Order, every serialized member
        ''' does, so a new property needs its own explicit Order value that keeps the sequence the
        ''' service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
         Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set(ByVal value As String)
                Me.sES_MensagemField = value
                ' Notifies on every assignment, even when the new value equals the old one. The
                ' string must match the property name exactly, or bindings listening for that
                ' property miss the change.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
         Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set(ByVal value As String)
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized; with no Specified flag there is no way to leave the port out of the
        ''' message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' A named XmlElement on an array flattens it: each item becomes a sibling SOE_Acoes
        ''' element with no wrapper element. IsNullable True writes Nothing items as empty elements
        ''' marked xsi:nil. Because the item type is Object, each item carries an xsi:type attribute
        ''' naming its runtime type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
         Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set(ByVal value() As Object)
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Written only when SOE_CodRetornoSpecified is True; reading XML that contains this
        ''' element sets that flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer links it to SOE_CodRetorno
        ''' only by the name pattern of property name plus Specified, so renaming either side
        ''' silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_CodRetornoFieldSpecified = value
                ' Setting the flag raises its own notification, separate from the one for the
                ' value it controls.
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
         Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Same optional pattern as SOE_CodRetorno: a caller must set SOE_FuncRHESpecified to True
        ''' or this value is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
         Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
         Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional; without SOE_IndRHESpecified set to True the service receives no element, which
        ''' differs from receiving 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
         Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Flattened like SOE_Acoes: each item is its own SOE_Lista element, Nothing items become
        ''' xsi:nil, and each item is typed by xsi:type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)>  _
         Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set(ByVal value() As Object)
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Long with no Specified partner, so it is always sent, as 0 when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
         Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set(ByVal value As Long)
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
         Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set(ByVal value As String)
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' For example, a value of 5 with SOE_NrDiasPrazoOpeSpecified False is not sent at all,
        ''' while 0 with the flag True is sent as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
         Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        ''' Written as an XML dateTime only when SOE_PrazoSisSpecified is True. Otherwise the
        ''' default Date.MinValue stays local and the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
         Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set(ByVal value As Date)
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
         Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set(ByVal value As String)
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
         Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set(ByVal value As String)
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
         Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set(ByVal value As String)
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
         Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
        ''' No Specified flag, so this value is always part of the message, 0 by default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
         Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
         Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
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
        ''' Optional; assign SOE_UsuarioSpecified = True as well, or the user number is dropped from
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
         Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean with no Specified partner, so both True and False are always written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
         Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Last ordered element of the session. Its flag below controls whether it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
         Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Implements INotifyPropertyChanged. Handlers receive this instance as sender and the
        ''' property name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter funnels through here. Protected, so a subclass can raise notifications for
        ''' properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters may call it safely
            ' before anything subscribes, such as while the serializer fills a new instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same serializer attributes as sessionED. This class holds a single parametroED under one
    ''' element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing leaves the return element out of the XML, since no IsNullable is set.
        ''' </summary>
        Private returnField As parametroED
        
        ''' <summary>
        ''' The brackets let the VB keyword return serve as the property name. The serializer uses
        ''' the bare name, so the XML element is also return, and the notification is raised with
        ''' that bare name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
         Public Property [return]() As parametroED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As parametroED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the single argument arg0. With Order 0 as its only element, the XML body of this
    ''' object is just that one parametroED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here omits arg0 from the XML entirely.
        ''' </summary>
        Private arg0Field As parametroED
        
        ''' <summary>
        ''' The element name comes from the property name, so renaming arg0 changes the XML the
        ''' service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
         Public Property arg0() As parametroED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As parametroED)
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
    ''' Same shape as incluiResponse, but the return element carries a full valorParametroED,
    ''' including its nested session and parameter records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")>  _
    Public Class incluiValorParametroResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing when the return element is absent.
        ''' </summary>
        Private returnField As valorParametroED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
         Public Property [return]() As valorParametroED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As valorParametroED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One parameter value together with its validity window, session data and owning parameter.
    ''' Every value-type member here has a Specified flag, so any of them can be left out of the
    ''' XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/")>  _
    Public Class valorParametroED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A nested object; Nothing omits its element because no IsNullable is set.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' A nested sessionED, written inline as a child element with its own 28 ordered elements.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Default Date.MinValue until set; sent only when its flag below is True.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer identifier; its flag lets a caller send 0 as a real value or omit the element.
        ''' </summary>
        Private nroIntParametroField As Integer
        
        Private nroIntParametroFieldSpecified As Boolean
        
        Private nroIntTpProcEveField As Integer
        
        Private nroIntTpProcEveFieldSpecified As Boolean
        
        Private nroIntValorParametroField As Integer
        
        Private nroIntValorParametroFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested parameter record; Nothing leaves the element out.
        ''' </summary>
        Private parametroEDField As parametroED
        
        Private valorDthField As Date
        
        Private valorDthFieldSpecified As Boolean
        
        Private valorNumField As Integer
        
        Private valorNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference type, so there is no flag: Nothing is simply omitted.
        ''' </summary>
        Private valorTxtField As String
        
        ''' <summary>
        ''' Order runs 0 to 10 across this class's serialized members; the Specified flags are
        ''' ignored and take no slot.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
         Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' The whole session record travels inside each value record; replacing it raises one
        ''' notification for dadosSessao, not for the session's own properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
         Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' The start and end of validity are independent: each has its own flag, so either bound
        ''' can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
         Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set(ByVal value As Date)
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML dateTime only when dthInicioVigenciaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
         Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set(ByVal value As Date)
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, nroIntParametro = 0 with nroIntParametroSpecified False sends no element,
        ''' while the same 0 with the flag True sends an element with value 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
         Public Property nroIntParametro() As Integer
            Get
                Return Me.nroIntParametroField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntParametroField = value
                Me.RaisePropertyChanged("nroIntParametro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property nroIntParametroSpecified() As Boolean
            Get
                Return Me.nroIntParametroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntParametroFieldSpecified = value
                Me.RaisePropertyChanged("nroIntParametroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional; sent only with nroIntTpProcEveSpecified set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
         Public Property nroIntTpProcEve() As Integer
            Get
                Return Me.nroIntTpProcEveField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTpProcEveField = value
                Me.RaisePropertyChanged("nroIntTpProcEve")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property nroIntTpProcEveSpecified() As Boolean
            Get
                Return Me.nroIntTpProcEveFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTpProcEveFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcEveSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Optional identifier; after deserialization, check nroIntValorParametroSpecified to tell
        ''' a received 0 from a missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
         Public Property nroIntValorParametro() As Integer
            Get
                Return Me.nroIntValorParametroField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntValorParametroField = value
                Me.RaisePropertyChanged("nroIntValorParametro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property nroIntValorParametroSpecified() As Boolean
            Get
                Return Me.nroIntValorParametroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntValorParametroFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorParametroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 places the parameter record between the numeric identifiers and the value
        ''' fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
         Public Property parametroED() As parametroED
            Get
                Return Me.parametroEDField
            End Get
            Set(ByVal value As parametroED)
                Me.parametroEDField = value
                Me.RaisePropertyChanged("parametroED")
            End Set
        End Property
        
        ''' <summary>
        ''' The date, number and text value slots are independent in this class, so several may be
        ''' filled or sent at once.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
         Public Property valorDth() As Date
            Get
                Return Me.valorDthField
            End Get
            Set(ByVal value As Date)
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when valorNumSpecified is True. Setting valorNum alone leaves the XML without
        ''' a valorNum element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
         Public Property valorNum() As Integer
            Get
                Return Me.valorNumField
            End Get
            Set(ByVal value As Integer)
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
         Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The only value slot without a Specified flag; Nothing omits it, and an empty string is
        ''' written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
         Public Property valorTxt() As String
            Get
                Return Me.valorTxtField
            End Get
            Set(ByVal value As String)
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this value record as sender; changes inside the nested records raise
        ''' events on those objects, not here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class, like the matching method in the classes above.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
