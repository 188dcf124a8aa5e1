' Provides the client side of a SOAP service whose operations desativar, inclui, consulta,
' listaAutoInfrSemInst and altera each send one autoInfrSemInstED, and return one or, for
' listaAutoInfrSemInst, an array. A caller calls the matching method on
' GpnAutoInfrSemInstRNImplClient. That method packs the argument into a wrapped request message
' such as desativar1, sends it through the ClientBase channel, and returns the return member of
' the reply message. The classes desativar and sessionED are XmlSerializer types whose setters all
' store the value and then raise PropertyChanged. sessionED pairs several value fields with
' Specified flags that decide whether those fields reach the XML. Element names, Order values and
' namespaces all come from attributes, so renaming or reordering a member changes the XML the
' service receives.
Namespace GpnAutoInfrSemInstWS
    
    ''' <summary>
    ''' desativar is written as a complex type in the service namespace with a single unqualified
    ''' arg0 element. It carries change notification but is not a message contract. The client
    ''' methods below send desativar1, not this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class desativar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' While this is Nothing the arg0 element is left out of the XML, because the element is
        ''' not marked nullable.
        ''' </summary>
        Private arg0Field As autoInfrSemInstED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As autoInfrSemInstED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads arg0
                ' back sees the new object. The event fires on every assignment, even when the
                ' same reference is assigned again.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously, on the thread that assigned the property, before the setter
        ''' returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters need no null check
            ' before calling this.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' sessionED holds one record whose properties are written as unqualified elements in their
        ''' Order values, from SES_Mensagem at 0 to SOE_VincRHE at 27. Value fields that have a
        ''' matching FieldSpecified flag are optional in the XML, while the others are always
        ''' written. Every setter raises PropertyChanged with the public property name, never the
        ''' field name.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' No Specified flag pairs with this Integer, so SES_Porta is always written, as 0 when
        ''' never set. The same holds for SOE_CodOrganizacao, SOE_Matricula, SOE_TipoAutenticacao
        ''' and SOE_VerificaAutorizacao.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Each item of this untyped array becomes its own SOE_Acoes element, with no enclosing
        ''' list element. The serializer records each item's runtime type, and an item of a type it
        ''' does not know makes serialization fail.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' XmlSerializer reads this flag to decide whether SOE_CodRetorno is present. While it is
        ''' False the element is omitted whatever the number holds. When reading, the flag becomes
        ''' True only if the element appears.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Handled like sOE_AcoesField: repeated SOE_Lista elements, with Nothing items written as
        ''' nil.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long, so this field keeps 64-bit values, and it has no presence flag, so it is always
        ''' written, as 0 when never set.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Holds the Date default until assigned, and it is written only when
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
        ''' A plain Boolean with no presence flag, so an untouched instance still sends this element
        ''' with the value false.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the stored array reference itself, so a caller that edits its items
                ' changes this object's data directly.
                Return Me.sOE_AcoesField
            End Get
            Set
                ' Only replacing the array raises PropertyChanged; changing items inside the
                ' current array raises nothing.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                ' A value of 0 here is ambiguous on its own: it may have been read from the XML or
                ' the element may have been absent. SOE_CodRetornoSpecified tells the two apart.
                Return Me.sOE_CodRetornoField
            End Get
            Set
                ' Setting the number does not set the flag. For example, SOE_CodRetorno = 3 with
                ' SOE_CodRetornoSpecified still False sends no SOE_CodRetorno element, so callers
                ' must set both.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself; it only steers how
                ' SOE_CodRetorno is written and read.
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                ' The change is reported under the Specified name, so observers watching
                ' SOE_CodRetorno are not told when only its presence changes.
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                ' Same presence rule as SOE_CodRetornoSpecified, applied to SOE_FuncRHE.
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                ' Same presence rule, applied to SOE_IndRHE.
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property SOE_Lista() As Object()
            Get
                ' Can be Nothing, in which case no SOE_Lista element is written at all. An array
                ' with Nothing entries writes each entry as a nil element.
                Return Me.sOE_ListaField
            End Get
            Set
                ' Replacing the array raises PropertyChanged, but mutating its items does not.
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Matricula() As Long
            Get
                ' Always serialized, so a default of 0 reaches the service as an explicit 0 rather
                ' than as a missing element.
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                ' Same presence rule, applied to SOE_NrDiasPrazoOpe.
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                ' An unassigned instance returns the Date default here. It reaches the XML only
                ' while SOE_PrazoSisSpecified is True.
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                ' Assigning SOE_PrazoSis alone leaves this False, so no SOE_PrazoSis element is
                ' sent until the caller also sets this flag.
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                ' Same presence rule, applied to SOE_Usuario.
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                ' Same presence rule, applied to SOE_VincRHE, the last optional element at Order
                ' 27.
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set
                Me.sOE_VincRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as desativar: handlers run synchronously within the setter that
        ''' changed the value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raising with no subscribers is a no-op, so a freshly deserialized sessionED behaves
            ' like plain data.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativar", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativar1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' desativar1 is the request message for desativar. Because it is wrapped, the SOAP
            ' body holds one desativar element in the service namespace, with arg0 as its only
            ' unqualified child. The empty constructor leaves arg0 Nothing, and the client's
            ' desativar method fills it right after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As autoInfrSemInstED)
            MyBase.New
            ' Keeps the caller's reference without copying, so the object that is serialized is
            ' the one the caller passed in.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativarResponse", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativarResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' desativarResponse1 receives the reply, in which the return child of
            ' desativarResponse fills the return field. The brackets only escape the VB keyword,
            ' so the element name stays return.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As autoInfrSemInstED)
            MyBase.New
            ' Me.return reaches the field, while the bracketed name on the right is the
            ' constructor parameter.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' inclui1 wraps arg0 in an inclui element, with the same layout as desativar1.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As autoInfrSemInstED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' incluiResponse1 reads the single return child of incluiResponse.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As autoInfrSemInstED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' consulta1 wraps arg0 in a consulta element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As autoInfrSemInstED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' consultaResponse1 reads the single return child of consultaResponse. If that child
            ' is absent, return stays Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As autoInfrSemInstED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAutoInfrSemInst", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAutoInfrSemInst1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' listaAutoInfrSemInst1 is the request for the list operation and, like the others,
            ' carries one arg0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As autoInfrSemInstED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAutoInfrSemInstResponse", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAutoInfrSemInstResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            ' Unlike the other responses, return here is an array, and XmlElement("return") makes
            ' each item a separate return sibling with no enclosing list element. For example, a
            ' reply with three return elements yields an array of length 3.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As autoInfrSemInstED)
            MyBase.New
            ' Stores the array reference as given; nothing is copied or checked for length.
            Me.return = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnAutoInfrSemInstRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl)
        Implements ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl
        
        '''<remarks/>
        Public Sub New()
            ' GpnAutoInfrSemInstRNImplClient inherits ClientBase, which creates the channel on
            ' first use and owns its lifetime. The constructors differ only in how the endpoint is
            ' found. This parameterless form expects the application configuration to define
            ' exactly one endpoint for the contract, and ClientBase throws when it finds none or
            ' several.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects the configured endpoint whose name attribute equals
            ' endpointConfigurationName.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes binding and behaviors from the named configuration entry but sends to
            ' remoteAddress, parsed as a URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but the caller supplies a ready EndpointAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Ignores configuration: binding and address come only from the caller.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAutoInfrSemInstWS_GpnAutoInfrSemInstRNImpl_desativar(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.desativar1) As ZALVORO.GpnAutoInfrSemInstWS.desativarResponse1 Implements ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl.desativar
            ' Forwards the whole request message to the channel unchanged. Faults and
            ' communication errors surface as exceptions, and none are caught here.
            Return MyBase.Channel.desativar(request)
        End Function
        
        '''<remarks/>
        Public Function desativar(ByVal arg0 As autoInfrSemInstED) As autoInfrSemInstED
            ' Lets callers work with autoInfrSemInstED only: the method builds the desativar1
            ' wrapper, sends it, and unwraps the reply.
            Dim inValue As ZALVORO.GpnAutoInfrSemInstWS.desativar1 = New ZALVORO.GpnAutoInfrSemInstWS.desativar1()
            inValue.arg0 = arg0
            ' The cast dispatches through the interface to the explicit implementation above. A
            ' direct desativar(inValue) call on Me would find only this overload, which takes
            ' autoInfrSemInstED, not desativar1.
            Dim retVal As ZALVORO.GpnAutoInfrSemInstWS.desativarResponse1 = CType(Me,ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl).desativar(inValue)
            ' If the reply had no return element, this returns Nothing, so callers must allow for
            ' it.
            Return retVal.return
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAutoInfrSemInstWS_GpnAutoInfrSemInstRNImpl_inclui(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.inclui1) As ZALVORO.GpnAutoInfrSemInstWS.incluiResponse1 Implements ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl.inclui
            ' Forwards inclui1 to the channel, the same way the desativar member does.
            Return MyBase.Channel.inclui(request)
        End Function
        
        '''<remarks/>
        Public Function inclui(ByVal arg0 As autoInfrSemInstED) As autoInfrSemInstED
            ' Follows the desativar pattern: wrap arg0, call through the interface, return the
            ' unwrapped result.
            Dim inValue As ZALVORO.GpnAutoInfrSemInstWS.inclui1 = New ZALVORO.GpnAutoInfrSemInstWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAutoInfrSemInstWS.incluiResponse1 = CType(Me,ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl).inclui(inValue)
            Return retVal.return
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAutoInfrSemInstWS_GpnAutoInfrSemInstRNImpl_consulta(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.consulta1) As ZALVORO.GpnAutoInfrSemInstWS.consultaResponse1 Implements ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl.consulta
            ' Forwards consulta1 to the channel unchanged.
            Return MyBase.Channel.consulta(request)
        End Function
        
        '''<remarks/>
        Public Function consulta(ByVal arg0 As autoInfrSemInstED) As autoInfrSemInstED
            ' Same wrap, send and unwrap sequence, with consulta1 and consultaResponse1.
            Dim inValue As ZALVORO.GpnAutoInfrSemInstWS.consulta1 = New ZALVORO.GpnAutoInfrSemInstWS.consulta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAutoInfrSemInstWS.consultaResponse1 = CType(Me,ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl).consulta(inValue)
            Return retVal.return
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAutoInfrSemInstWS_GpnAutoInfrSemInstRNImpl_listaAutoInfrSemInst(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst1) As ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInstResponse Implements ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl.listaAutoInfrSemInst
            ' Returns the response message whose return field is an array rather than a single
            ' object.
            Return MyBase.Channel.listaAutoInfrSemInst(request)
        End Function
        
        '''<remarks/>
        Public Function listaAutoInfrSemInst(ByVal arg0 As autoInfrSemInstED) As autoInfrSemInstED()
            ' Wraps one autoInfrSemInstED as the query argument, but returns every object found in
            ' the reply's return elements.
            Dim inValue As ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst1 = New ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInstResponse = CType(Me,ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl).listaAutoInfrSemInst(inValue)
            ' The caller gets the array exactly as deserialized, in document order.
            Return retVal.return
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAutoInfrSemInstWS_GpnAutoInfrSemInstRNImpl_altera(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.altera1) As ZALVORO.GpnAutoInfrSemInstWS.alteraResponse1 Implements ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl.altera
            ' Forwards altera1 to the channel, like the other explicit members.
            Return MyBase.Channel.altera(request)
        End Function
        
        '''<remarks/>
        Public Function altera(ByVal arg0 As autoInfrSemInstED) As autoInfrSemInstED
            ' Uses altera1 and alteraResponse1 with the same arg0 in, return out pattern as the
            ' other operations.
            Dim inValue As ZALVORO.GpnAutoInfrSemInstWS.altera1 = New ZALVORO.GpnAutoInfrSemInstWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAutoInfrSemInstWS.alteraResponse1 = CType(Me,ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl).altera(inValue)
            ' As elsewhere, a reply without a return element yields Nothing.
            Return retVal.return
        End Function
    End Class
End Namespace
