Namespace GpnEditalWS

    ''' <summary>
    ''' Carries session and logon values as a flat list of elements. Strings, arrays and value types
    ''' without a matching ...Specified flag are plain fields. Each of the seven optional value-type
    ''' fields has a Boolean companion named ...Specified, which the serializer uses to decide
    ''' whether that element appears at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class sessionED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields hold state only; nothing here validates ranges, formats or lengths, so
        ''' whatever a caller or the incoming XML supplies is stored as is.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' An Integer with no Specified companion, so it is always written, even when it still
        ''' holds its default of 0.
        ''' </summary>
        Private sES_PortaField As Integer

        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' Companion flag for sOE_CodRetornoField: while False, the return-code element is left out
        ''' of the XML however the Integer is set. On reading, the serializer sets it True only when
        ''' the element is present.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean

        Private sOE_EmailLogonField As String

        Private sOE_FuncRHEField As Integer

        Private sOE_FuncRHEFieldSpecified As Boolean

        Private sOE_IdeDocLogonField As String

        Private sOE_IndRHEField As Integer

        Private sOE_IndRHEFieldSpecified As Boolean

        ''' <summary>
        ''' Like sOE_AcoesField, an untyped Object array; each item's runtime type has to be one the
        ''' serializer can write, or serialization fails.
        ''' </summary>
        Private sOE_ListaField() As Object

        ''' <summary>
        ''' A Long with no Specified flag, so an unset value goes out as 0 rather than being
        ''' omitted.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        Private sOE_OrgSCAField As String

        ''' <summary>
        ''' Defaults to Date.MinValue until set. It is only meaningful when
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
        ''' A Boolean with no Specified flag: False is always sent explicitly, so a receiver cannot
        ''' tell "not set" from False.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        Private sOE_VincRHEField As Integer

        Private sOE_VincRHEFieldSpecified As Boolean

        ''' <summary>
        ''' Order numbers 0 to 27 set the sequence of the elements in the XML. A new member needs
        ''' its own Order value, because once any member carries an Order the serializer requires
        ''' one on every serialized member. Unqualified form means the child elements carry no
        ''' namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                ' Every setter follows this pattern: store the value, then notify. The event fires
                ' on every assignment, including one that leaves the value unchanged, and during
                ' deserialization as the serializer fills the object.
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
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
        ''' Always written; an unassigned port serializes as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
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
        ''' Because XmlElement is placed on an array, the items are written as repeated sibling
        ''' elements named SOE_Acoes, with no wrapping element. IsNullable makes a Nothing item
        ''' appear as an element marked xsi:nil instead of being dropped. For example, {"a",
        ''' Nothing} gives two SOE_Acoes elements, the second nil. A Nothing array writes no
        ''' elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                ' The array reference is stored, not copied. Later changes to the array's items
                ' raise no PropertyChanged.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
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
        ''' Setting this value does not set SOE_CodRetornoSpecified. For example, assigning 5 while
        ''' the flag stays False sends no return-code element, so callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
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
        ''' The serializer pairs this flag with SOE_CodRetorno by its name. XmlIgnore keeps the flag
        ''' itself out of the XML, and renaming either member would break the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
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
        ''' Paired with SOE_FuncRHESpecified in the same way as SOE_CodRetorno.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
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
        ''' Optional in the same way, through SOE_IndRHESpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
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
        ''' Serialized like SOE_Acoes: flattened repeated SOE_Lista elements, with nil markers for
        ''' Nothing items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)>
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
        ''' Long holds the full 64-bit range, and it is always emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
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
        ''' Optional through SOE_NrDiasPrazoOpeSpecified; without that flag a value of 0 and an
        ''' absent element cannot be told apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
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
        ''' Written and read in XML dateTime form. The value is sent only when SOE_PrazoSisSpecified
        ''' is True, and after reading it stays Date.MinValue when the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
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
        ''' Check this flag before using SOE_PrazoSis; when it is False the date is only the
        ''' default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>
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
        ''' Always written, with 0 when unset, because it has no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>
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
        ''' Optional through SOE_UsuarioSpecified. For example, SOE_Usuario = 42 with the flag left
        ''' False sends nothing for this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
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
        ''' Always written as true or false, never omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>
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
        ''' The last optional Integer, paired with SOE_VincRHESpecified; its Order of 27 places it
        ''' last in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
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
        ''' The event has no backing storage beyond its handlers. Subscribers are invoked for every
        ''' setter call listed above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by all the setters. RaiseEvent does nothing when no handler is attached, so the
        ''' setters work without subscribers. Handlers run synchronously on the thread that assigned
        ''' the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed in is the literal string given by each setter, so a renamed property
            ' needs its string updated by hand or listeners will see the old name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Declares no members, so it serializes to an empty element and brings back no data from the
    ''' file-sending operation. Success can only be inferred from the call completing without a
    ''' fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class enviaArquivoPublicacaoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Kept even without properties so that this type matches the others'
        ''' INotifyPropertyChanged shape; nothing in it raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for the file-sending operation. Its single argument is an
    ''' editalArqPublicacaoED rather than a plain editalED, so the call can carry the editais list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class enviaArquivoPublicacao
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until assigned. With no IsNullable setting, a Nothing argument writes no
        ''' arg0 element.
        ''' </summary>
        Private arg0Field As editalArqPublicacaoED

        ''' <summary>
        ''' The element name arg0 comes from the property name; renaming the property changes the
        ''' XML the other side receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As editalArqPublicacaoED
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
    ''' Extends editalED with a list of further editalED items. Because it declares no
    ''' RaisePropertyChanged of its own, the setter below calls the one it inherits through
    ''' editalED. When serialized, the inherited editalED members come first and editais follows,
    ''' with Order counted only among this class's own members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class editalArqPublicacaoED
        Inherits editalED

        ''' <summary>
        ''' Each item is an editalED, or a subtype of it, that the serializer knows how to write.
        ''' </summary>
        Private editaisField() As editalED

        ''' <summary>
        ''' Flattened like sessionED's arrays: one editais element per item, with xsi:nil for
        ''' Nothing items and nothing at all for a Nothing array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("editais", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)> _
        Public Property editais() As editalED()
            Get
                Return Me.editaisField
            End Get
            Set
                ' Replaces the whole array reference. Changing items inside the existing array
                ' raises no notification.
                Me.editaisField = value
                Me.RaisePropertyChanged("editais")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to the status-changing operation: a single editalED returned in an element named
    ''' return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class alteraSituacaoEditalResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As editalED

        ''' <summary>
        ''' The brackets are needed because return is a Visual Basic keyword. The XML element name
        ''' and the notified name are both plain return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As editalED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event name is given without brackets, so listeners receive "return".
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for the status-changing operation. It takes the same editalED type that its
    ''' response returns, so one instance shape is sent in and another comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class alteraSituacaoEdital
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing by default, and then the request carries no arg0 element.
        ''' </summary>
        Private arg0Field As editalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As editalED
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
    ''' Reply to the publication-location query: a single String in an element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class consultaLocalPublicacaoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Nothing string is omitted from the XML, and an absent return element reads back as
        ''' Nothing. Callers should check for Nothing before using the value.
        ''' </summary>
        Private returnField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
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
    ''' Request wrapper for the publication-location query. It sends an editalED and gets back the
    ''' String in consultaLocalPublicacaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class consultaLocalPublicacao
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the editalED whose location is being queried; it is serialized as an unqualified
        ''' arg0 element.
        ''' </summary>
        Private arg0Field As editalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As editalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The same notification helper as in the other classes. Each class declares its own copy
        ''' because these classes share no common base.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
