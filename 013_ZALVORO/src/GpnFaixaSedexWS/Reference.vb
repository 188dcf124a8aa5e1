' Defines the data classes that XmlSerializer maps to and from XML in one shared XML namespace.
' faixaSedexED carries a nested sessionED in dadosSessao. altera holds one faixaSedexED in arg0,
' and alteraResponse holds one in return; ordem is a separate pair of a Boolean and a string.
' Every class keeps plain backing fields behind properties, and every setter stores the value and
' then raises PropertyChanged with the property's name. Value-type members paired with an
' XmlIgnore "Specified" Boolean reach the XML only when that flag is True, so callers set the
' value and its flag together.
Namespace GpnFaixaSedexWS

    ''' <summary>
    ''' The XmlType namespace applies to the type, while each property's Unqualified form writes its
    ''' child elements with no namespace. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://faixasedex.gpn.example/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field starts at its type default: Nothing for strings and arrays, 0 for
        ''' numbers, False for Booleans. The XML output depends on those defaults whenever a
        ''' property is never set.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        Private sES_PortaField As Integer

        ''' <summary>
        ''' Holds the array that SOE_Acoes hands out and accepts by reference, so nothing in this
        ''' class copies or inspects its items.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        ''' <summary>
        ''' The return code has a companion flag in the next field. Without that flag set, a nonzero
        ''' code stored here never reaches the XML.
        ''' </summary>
        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' Starts False, so SOE_CodRetorno is left out of serialized output until a caller sets
        ''' SOE_CodRetornoSpecified to True. On reading XML, the serializer sets it True only when
        ''' the element is present.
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
        ''' A Date field cannot be Nothing and defaults to the Date type's minimum value. The
        ''' companion flag below is the only way to tell "not sent" apart from that minimum.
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
        ''' Unlike most value-type fields here, this Boolean has no Specified companion. It is
        ''' therefore always written, as False when never set.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        Private sOE_VincRHEField As Integer

        Private sOE_VincRHEFieldSpecified As Boolean

        ''' <summary>
        ''' Order numbers fix the element sequence, which runs 0 through 27 across this class. Once
        ''' one member carries Order, XmlSerializer requires it on every serialized member of the
        ''' class, so a new property needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                ' The name passed must match the property name exactly, because listeners of
                ' INotifyPropertyChanged compare against this string to know which value changed.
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
        ''' Integer with no Specified flag, so the element is always emitted, carrying 0 when the
        ''' port was never assigned.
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
        ''' With XmlElement on an array, each item becomes a sibling element named SOE_Acoes with no
        ''' wrapping element. IsNullable writes a Nothing item as an empty element marked xsi:nil
        ''' instead of dropping it. Because the item type is Object, each item is written with an
        ''' xsi:type naming its runtime type, which the serializer must know.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                ' Only the array reference is stored. Changing items inside the same array later
                ' raises no PropertyChanged, because the setter never runs.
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
        ''' Example: setting SOE_CodRetorno to 3 while SOE_CodRetornoSpecified stays False leaves
        ''' the element out of the XML entirely. Setting the flag to True as well writes 3.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer reads it by the naming
        ''' pattern of property name plus "Specified" to decide whether SOE_CodRetorno is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                ' Raises its own change notification, separate from the value property. Listeners
                ' that track presence must watch both names.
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
        ''' Same pairing as SOE_CodRetorno: the value is written only while SOE_FuncRHESpecified is
        ''' True.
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

        ''' <summary>
        ''' Written only while SOE_IndRHESpecified is True. After deserialization, a missing element
        ''' leaves this at 0 with the flag False.
        ''' </summary>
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
        ''' Serialized the same way as SOE_Acoes: repeated SOE_Lista elements, nil for Nothing
        ''' items, and xsi:type on each object item.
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
        ''' Long with no Specified companion, so it is always written, as 0 if unset. It accepts
        ''' values beyond the Integer range used by most numeric members here.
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

        ''' <summary>
        ''' Like the other string members, a Nothing value is omitted from the XML because
        ''' IsNullable is not set here. An empty string is written as an empty element.
        ''' </summary>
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
        ''' Emitted only when SOE_NrDiasPrazoOpeSpecified is True, so a legitimate value of 0 still
        ''' needs the flag set to reach the XML.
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
        ''' Serialized as an xs:dateTime text value, including the time and time-zone handling that
        ''' XmlSerializer applies to the Date's Kind.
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
        ''' Controls whether SOE_PrazoSis is written. Leaving it False is how an absent date is
        ''' expressed, since the Date itself can never be Nothing.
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
        ''' Always written, with no Specified flag, so 0 goes out when the authentication type was
        ''' never assigned.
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
        ''' Written only while SOE_UsuarioSpecified is True. Reading XML without this element leaves
        ''' both the value at 0 and the flag at False.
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
        ''' Part of the fixed sequence at position 26. Because it has no presence flag, it is always
        ''' serialized even when never assigned.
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
        ''' Last element in the sequence and paired with SOE_VincRHESpecified, so it is written only
        ''' when that flag is True.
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
        ''' Declared to satisfy INotifyPropertyChanged. Handlers run synchronously inside whichever
        ''' setter raised them, on that caller's thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised on every set, including when the new value equals the old one, because no
        ''' comparison is made. RaiseEvent does nothing when no handler is attached. Protected
        ''' visibility lets a derived class raise notifications for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same serialization and notification scheme as sessionED, for eleven elements in a fixed
    ''' order. The session object is nested as a child element rather than flattened.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://faixasedex.gpn.example/")>  _
    Public Class faixaSedexED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private clienteRespField As String

        ''' <summary>
        ''' Holds a reference to a sessionED. Edits made inside that object raise PropertyChanged on
        ''' the sessionED only, not on this object.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descrSituacaoFaixaField As String

        Private divisaoRespField As String

        ''' <summary>
        ''' Short limits this value to the range -32768 to 32767. The serializer maps it to
        ''' xs:short.
        ''' </summary>
        Private nroEmpresaField As Short

        ''' <summary>
        ''' False by default, so nroEmpresa is omitted from output until the caller marks it as
        ''' present.
        ''' </summary>
        Private nroEmpresaFieldSpecified As Boolean

        ''' <summary>
        ''' Long values, each with its own presence flag. Each end value is written or omitted
        ''' independently of the other.
        ''' </summary>
        Private nroFinalFaixaField As Long

        Private nroFinalFaixaFieldSpecified As Boolean

        Private nroInicialFaixaField As Long

        Private nroInicialFaixaFieldSpecified As Boolean

        Private nroIntFaixaSedexField As Integer

        Private nroIntFaixaSedexFieldSpecified As Boolean

        Private nroProximoSedexField As Long

        Private nroProximoSedexFieldSpecified As Boolean

        Private serieARField As String

        ''' <summary>
        ''' SByte holds only -128 to 127 and maps to xs:byte. A larger number in incoming XML fails
        ''' deserialization rather than being truncated.
        ''' </summary>
        Private tipoSituacaoFaixaSedexField As SByte

        Private tipoSituacaoFaixaSedexFieldSpecified As Boolean

        ''' <summary>
        ''' Position 0 in this class's element order. A Nothing string is simply left out on
        ''' serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteResp() As String
            Get
                Return Me.clienteRespField
            End Get
            Set
                Me.clienteRespField = value
                Me.RaisePropertyChanged("clienteResp")
            End Set
        End Property

        ''' <summary>
        ''' The nested sessionED is written as a dadosSessao element containing its own ordered
        ''' children. When this property is Nothing, the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descrSituacaoFaixa() As String
            Get
                Return Me.descrSituacaoFaixaField
            End Get
            Set
                Me.descrSituacaoFaixaField = value
                Me.RaisePropertyChanged("descrSituacaoFaixa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property divisaoResp() As String
            Get
                Return Me.divisaoRespField
            End Get
            Set
                Me.divisaoRespField = value
                Me.RaisePropertyChanged("divisaoResp")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroEmpresa() As Short
            Get
                Return Me.nroEmpresaField
            End Get
            Set
                Me.nroEmpresaField = value
                Me.RaisePropertyChanged("nroEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroEmpresaSpecified() As Boolean
            Get
                Return Me.nroEmpresaFieldSpecified
            End Get
            Set
                Me.nroEmpresaFieldSpecified = value
                Me.RaisePropertyChanged("nroEmpresaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: setting nroFinalFaixa to 1500 and nroFinalFaixaSpecified to True writes the
        ''' value. Leaving the flag False drops it, and the receiver sees no end value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroFinalFaixa() As Long
            Get
                Return Me.nroFinalFaixaField
            End Get
            Set
                Me.nroFinalFaixaField = value
                Me.RaisePropertyChanged("nroFinalFaixa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFinalFaixaSpecified() As Boolean
            Get
                Return Me.nroFinalFaixaFieldSpecified
            End Get
            Set
                Me.nroFinalFaixaFieldSpecified = value
                Me.RaisePropertyChanged("nroFinalFaixaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written only when nroInicialFaixaSpecified is True, exactly like nroFinalFaixa.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroInicialFaixa() As Long
            Get
                Return Me.nroInicialFaixaField
            End Get
            Set
                Me.nroInicialFaixaField = value
                Me.RaisePropertyChanged("nroInicialFaixa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroInicialFaixaSpecified() As Boolean
            Get
                Return Me.nroInicialFaixaFieldSpecified
            End Get
            Set
                Me.nroInicialFaixaFieldSpecified = value
                Me.RaisePropertyChanged("nroInicialFaixaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer value gated by nroIntFaixaSedexSpecified. When absent in incoming XML, it stays
        ''' 0 with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntFaixaSedex() As Integer
            Get
                Return Me.nroIntFaixaSedexField
            End Get
            Set
                Me.nroIntFaixaSedexField = value
                Me.RaisePropertyChanged("nroIntFaixaSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFaixaSedexSpecified() As Boolean
            Get
                Return Me.nroIntFaixaSedexFieldSpecified
            End Get
            Set
                Me.nroIntFaixaSedexFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFaixaSedexSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long gated by nroProximoSedexSpecified. Both must be set for the value to appear in the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroProximoSedex() As Long
            Get
                Return Me.nroProximoSedexField
            End Get
            Set
                Me.nroProximoSedexField = value
                Me.RaisePropertyChanged("nroProximoSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProximoSedexSpecified() As Boolean
            Get
                Return Me.nroProximoSedexFieldSpecified
            End Get
            Set
                Me.nroProximoSedexFieldSpecified = value
                Me.RaisePropertyChanged("nroProximoSedexSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property serieAR() As String
            Get
                Return Me.serieARField
            End Get
            Set
                Me.serieARField = value
                Me.RaisePropertyChanged("serieAR")
            End Set
        End Property

        ''' <summary>
        ''' Written only while tipoSituacaoFaixaSedexSpecified is True. It stays separate from
        ''' descrSituacaoFaixa, which is a free string always written when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tipoSituacaoFaixaSedex() As SByte
            Get
                Return Me.tipoSituacaoFaixaSedexField
            End Get
            Set
                Me.tipoSituacaoFaixaSedexField = value
                Me.RaisePropertyChanged("tipoSituacaoFaixaSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoSituacaoFaixaSedexSpecified() As Boolean
            Get
                Return Me.tipoSituacaoFaixaSedexFieldSpecified
            End Get
            Set
                Me.tipoSituacaoFaixaSedexFieldSpecified = value
                Me.RaisePropertyChanged("tipoSituacaoFaixaSedexSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same event contract as in sessionED. Each class keeps its own event, so a listener on
        ''' faixaSedexED hears nothing from the nested sessionED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Fires unconditionally on each set, with the literal name of the property that changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps a single faixaSedexED under one child element, so the returned structure nests as
    ''' return, then its fields, then dadosSessao.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://faixasedex.gpn.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until assigned or filled by deserialization. A response without the element
        ''' leaves it Nothing.
        ''' </summary>
        Private returnField As faixaSedexED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As faixaSedexED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Uses the unbracketed name, matching what data-binding code sees as the property
                ' name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one faixaSedexED under an arg0 element. It pairs with alteraResponse, which carries a
    ''' faixaSedexED back in return.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://faixasedex.gpn.example/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As faixaSedexED

        ''' <summary>
        ''' The only element of this class. Assigning Nothing leaves arg0 out of the serialized XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As faixaSedexED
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
    ''' A two-element pair of a Boolean and a string, serialized in the same namespace with the same
    ''' notification scheme.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://faixasedex.gpn.example/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Boolean with no presence flag, so it is always written and defaults to False.
        ''' </summary>
        Private crescenteField As Boolean

        ''' <summary>
        ''' Follows crescente in the fixed element order. A Nothing value is omitted.
        ''' </summary>
        Private propriedadeField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by both setters of this class, raising the event even when the value is
        ''' unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
