' Defines the XML shape of the data exchanged with a remote service. The types serialize to and
' from its SOAP messages. sessionED is a serializable record whose every setter stores the value
' and then raises PropertyChanged, so bound views or other listeners see each change. The
' remaining classes are message contracts, one request and one response per operation, each
' wrapping textoED (and, for two list operations, propriedadesLista) inside a named wrapper
' element. A caller fills a request object, the service framework turns it into the wrapped XML
' body, and the reply is read back into the matching response object.
Namespace GpnTextoWS

    ''' <summary>
    ''' XmlSerializer writes this type under the namespace given in XmlTypeAttribute. Element order
    ''' follows the Order values 0 to 27 on the properties, not the order of the field declarations.
    ''' Serializable also lets the type go through binary formatting. INotifyPropertyChanged is met
    ''' through RaisePropertyChanged, which every setter calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields hold the raw values and raise no events. Code that writes a field
        ''' directly bypasses change notification, so other members should go through the
        ''' properties.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' This field has no companion Specified flag, so its element is always written. An unset
        ''' port goes out as 0 rather than being left out.
        ''' </summary>
        Private sES_PortaField As Integer

        ''' <summary>
        ''' Holds items typed only as Object. The serializer decides each item's XML type at run
        ''' time, so only values of types it can map can be written.
        ''' </summary>
        Private sOE_AcoesField As Object()

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' XmlSerializer pairs a Boolean named XSpecified with the value-type member X. When the
        ''' flag is False the element is omitted on output. On input the flag becomes True only if
        ''' the element was present. It starts False, so SOE_CodRetorno is not sent until a caller
        ''' also sets this flag.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_FuncRHEField As Integer

        Private sOE_FuncRHEFieldSpecified As Boolean

        Private sOE_IdeDocLogonField As String

        Private sOE_IndRHEField As Integer

        Private sOE_IndRHEFieldSpecified As Boolean

        Private sOE_ListaField As Object()

        ''' <summary>
        ''' The value is a Long with no Specified companion, so it is always serialized. A value
        ''' never set appears as 0 in the XML.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        Private sOE_OrgSCAField As String

        ''' <summary>
        ''' A Date defaults to its minimum value. The companion flag below decides whether that
        ''' default ever reaches the wire.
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
        ''' A Boolean without a Specified flag is always written, so an unset value is sent as false
        ''' rather than omitted.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        Private sOE_VincRHEField As Integer

        Private sOE_VincRHEFieldSpecified As Boolean

        ''' <summary>
        ''' Unqualified form writes the element without a namespace prefix, even though the type
        ''' itself carries a namespace. Order 0 makes this the first child element. A null string is
        ''' simply not written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one. The name string must match the property name exactly, or listeners matching
                ' on name will miss the change.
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
        ''' The explicit element name plus IsNullable makes each array item a repeated SOE_Acoes
        ''' element with no enclosing array element. A Nothing item is written as an empty element
        ''' marked nil instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                ' Only the array reference is replaced and reported. Changing an element inside
                ' the array raises no event.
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
        ''' Paired with SOE_CodRetornoSpecified. Setting this value alone leaves the flag False, so
        ''' the element stays out of the request.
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
        ''' XmlIgnore keeps the flag itself out of the XML. It only steers whether SOE_CodRetorno is
        ''' written and records whether it was read. After deserialization, False here means the
        ''' reply carried no such element and the value is just the default 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' Changes to the flag are announced like any data value, so listeners can tell
                ' when an optional element switches between present and absent.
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
        ''' Same pattern as SOE_CodRetornoSpecified: set it True together with SOE_FuncRHE for the
        ''' value to be sent.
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
        ''' Controls whether SOE_IndRHE is written, and is set by deserialization when that element
        ''' appears.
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
        ''' Serialized the same way as SOE_Acoes: repeated SOE_Lista elements in place, with nil
        ''' markers for Nothing entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)>  _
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
        ''' Order 11 slots this element between SOE_Lista and SOE_MsgPrazoOpe. Changing an Order
        ''' value changes the element sequence the service receives.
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
        ''' Optional like the other flagged integers: it is written only while
        ''' SOE_NrDiasPrazoOpeSpecified is True.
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
        ''' Serialized as an XML dateTime. It is written only when SOE_PrazoSisSpecified is True, so
        ''' a Date left at its default is not sent by accident.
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
        ''' On a reply, check this flag before trusting SOE_PrazoSis. When it is False, the date
        ''' holds the type default, not a value from the service.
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

        ''' <summary>
        ''' No Specified flag, so 0 is written whenever the caller leaves this unset.
        ''' </summary>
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
        ''' Part of the optional group: it is sent only when SOE_UsuarioSpecified is True.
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

        ''' <summary>
        ''' XmlIgnore keeps this flag off the wire. It only gates the SOE_Usuario element.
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
        ''' Always serialized, so false is sent unless a caller sets it.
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
        ''' Order 27 makes this the last element of the type.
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

        ''' <summary>
        ''' Gates SOE_VincRHE the same way the other Specified flags gate their values.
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
        ''' The event declared here satisfies the INotifyPropertyChanged contract. It is the only
        ''' channel through which the setters report changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that a derived type can report changes to its own members through the same
        ''' event. In VB, RaiseEvent does nothing when no handler is attached, so calling this with
        ''' no listeners is harmless.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call. Handlers run synchronously on
            ' the setter's thread, before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for the operation whose wrapper element is named inclui. The wire name comes
    ''' from WrapperName, so renaming the class does not change the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class inclui1

        ''' <summary>
        ''' The single body part, written as an unqualified arg0 element inside the wrapper. Leaving
        ''' it Nothing sends no usable argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        ''' <summary>
        ''' The parameterless form leaves arg0 as Nothing until a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The given object is stored by reference, so later changes to it are still visible when
        ''' the message is written.
        ''' </summary>
        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to inclui: the service's answer arrives in the return field after the wrapped body is
    ''' read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class incluiResponse1

        ''' <summary>
        ''' The name is escaped because Return is a VB keyword. The element on the wire is still
        ''' named return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for desativa. It has the same single arg0 layout as the other
    ''' single-argument requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class desativa1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to desativa. It carries one textoED in return, Nothing if the reply had no such
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class desativaResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request with two body parts. Order 0 and 1 fix arg0 before arg1 inside the listaPorTipoTexto
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTipoTexto", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class listaPorTipoTexto1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        ''' <summary>
        ''' Second part of the request, written after arg0 because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns both parts in order. Either may be passed as Nothing, which leaves that part
        ''' unset.
        ''' </summary>
        Public Sub New(ByVal arg0 As textoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Reply whose body holds many textoED values instead of one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTipoTextoResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class listaPorTipoTextoResponse

        ''' <summary>
        ''' Naming the element return makes the array flat: each item is its own return element
        ''' directly under the wrapper, with no enclosing array element. A reply with no such
        ''' elements leaves this field Nothing, not an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for ativa, with one arg0 part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativa", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class ativa1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for exclui. Its arg0 is the only data sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class exclui1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply wrapper has no body members, so only the empty excluiResponse element is expected.
    ''' Nothing comes back for the caller to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class excluiResponse1

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Two-part request like listaPorTipoTexto1: arg0 then arg1 inside the
    ''' listaTextoPorTipoDocumento wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTextoPorTipoDocumento", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class listaTextoPorTipoDocumento1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        ''' <summary>
        ''' Order 1 places this part after arg0, and the service relies on that position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As textoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' The reply returns a flat sequence of textoED items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTextoPorTipoDocumentoResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class listaTextoPorTipoDocumentoResponse

        ''' <summary>
        ''' Repeated return elements are gathered into this array. Check it for Nothing before
        ''' iterating when the reply may be empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaSimples, carrying one arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class consultaSimples1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to consultaSimples, holding a single textoED in return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class consultaSimplesResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaTextoPorTipoTexto, with arg0 as its only body part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaTextoPorTipoTexto", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class consultaTextoPorTipoTexto1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for altera. The textoED passed in arg0 is the only content of the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class altera1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to altera, carrying one textoED read from the return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=True)>  _
    Public Class alteraResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the reply object by reference. Callers normally read return rather than building
        ''' this type themselves.
        ''' </summary>
        Public Sub New(ByVal [return] As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
