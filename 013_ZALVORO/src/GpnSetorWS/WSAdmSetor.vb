' Defines the data shapes exchanged with a SOAP service whose operations take and return setorED
' values. The first class, sessionED, carries a flat set of session values that XmlSerializer
' writes and reads in a fixed element order, with every setter raising PropertyChanged so
' listeners such as data bindings see each change. The remaining classes are wrapped WCF message
' contracts, one per request or reply: requests hold argument fields named arg0 or arg1, and
' replies hold a field named return or no body member at all. Optional numeric and date values in
' sessionED are paired with Boolean Specified flags that decide whether their elements are
' written.
Imports System.ServiceModel

Namespace GpnSetorWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
     <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/")> _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for SES_Mensagem; while Nothing, the element is left out of the written
        ''' XML entirely, because the property is not marked nullable.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Integer with no Specified companion, so the element is always written and carries 0 when
        ''' the property was never set.
        ''' </summary>
        Private sES_PortaField As Integer

        ''' <summary>
        ''' Each item of this array becomes its own SOE_Acoes element rather than a child of one
        ''' wrapper element, because the property uses XmlElement rather than XmlArray.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_CodRetornoField As Integer

        ''' <summary>
        ''' Companion flag for sOE_CodRetornoField; XmlSerializer pairs any member named
        ''' XxxSpecified with member Xxx, writing Xxx only when the flag is True and setting the
        ''' flag to True when it reads the element.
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
        ''' Long with no Specified companion, so SOE_Matricula is always sent, as 0 by default.
        ''' </summary>
        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        Private sOE_OrgSCAField As String

        ''' <summary>
        ''' Defaults to Date.MinValue (01/01/0001 00:00:00); that value is only kept off the wire
        ''' because SOE_PrazoSisSpecified starts False.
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
        ''' Boolean with no Specified companion, so SOE_VerificaAutorizacao is always written, as
        ''' false unless set.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean

        Private sOE_VincRHEField As Integer

        Private sOE_VincRHEFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property SES_Mensagem() As String
            Get
                ' Order values 0 through 27 fix the element sequence; once any serialized member
                ' uses Order, XmlSerializer requires it on all of them, so a new element needs its
                ' own Order as well.
                Return Me.sES_MensagemField
            End Get
            Set(ByVal value As String)
                ' The field is stored before the event is raised, so a handler that reads the
                ' property back sees the new value; the event fires even when the same value is
                ' assigned again.
                Me.sES_MensagemField = value
                ' The string must match the property name exactly; if a rename misses it,
                ' listeners keep watching a name that never fires.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set(ByVal value As String)
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property SES_Porta() As Integer
            Get
                Return Me.sES_PortaField
            End Get
            Set(ByVal value As Integer)
                Me.sES_PortaField = value
                Me.RaisePropertyChanged("SES_Porta")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)> _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the array instance the field holds, so replacing an item in place
                ' changes the object's state without raising PropertyChanged.
                Return Me.sOE_AcoesField
            End Get
            Set(ByVal value As Object())
                ' Stores the caller's array reference as given; only assigning a whole new array
                ' through this setter notifies listeners.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property SOE_CodRetorno() As Integer
            Get
                ' The value is meaningful only alongside SOE_CodRetornoSpecified; after a read
                ' with no SOE_CodRetorno element this returns 0 and the flag stays False, which
                ' tells a missing value apart from a real 0.
                Return Me.sOE_CodRetornoField
            End Get
            Set(ByVal value As Integer)
                ' Assigning here does not touch the flag: setting SOE_CodRetorno = 5 alone sends
                ' nothing, and also setting SOE_CodRetornoSpecified = True sends
                ' <SOE_CodRetorno>5</SOE_CodRetorno>.
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; it only steers whether
                ' SOE_CodRetorno is written and records whether it was present on read.
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_CodRetornoFieldSpecified = value
                ' The flag change raises its own notification under the Specified name, separate
                ' from the one for the value.
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property SOE_FuncRHE() As Integer
            Get
                ' Paired with SOE_FuncRHESpecified; read it only when that flag is True, since 0
                ' is also what an absent element leaves behind.
                Return Me.sOE_FuncRHEField
            End Get
            Set(ByVal value As Integer)
                ' As with every flagged value here, the caller must set SOE_FuncRHESpecified to
                ' True as well or the new value is not sent.
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property SOE_IndRHE() As Integer
            Get
                ' Paired with SOE_IndRHESpecified under the same write and read rule as
                ' SOE_CodRetorno.
                Return Me.sOE_IndRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this flag drops SOE_IndRHE from the next write while leaving its stored
                ' value in place.
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)> _
        Public Property SOE_Lista() As Object()
            Get
                ' With three items where the middle one is Nothing, three sibling SOE_Lista
                ' elements are written and the middle one carries xsi:nil="true", because
                ' IsNullable is True.
                Return Me.sOE_ListaField
            End Get
            Set(ByVal value As Object())
                ' Items are typed Object, so the serializer must recognise each item's runtime
                ' type to write it; an item of a type it does not know makes serialization fail.
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property SOE_Matricula() As Long
            Get
                ' Always present in the output; an incoming message without SOE_Matricula leaves 0
                ' here with no way to tell it was missing.
                Return Me.sOE_MatriculaField
            End Get
            Set(ByVal value As Long)
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set(ByVal value As String)
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set(ByVal value As String)
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                ' Paired with SOE_NrDiasPrazoOpeSpecified; an Integer default of 0 is not sent
                ' unless that flag is set.
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Set automatically to True by XmlSerializer when SOE_NrDiasPrazoOpe appears in a
                ' message being read.
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set(ByVal value As String)
                Me.sOE_OrgSCAField = value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property SOE_PrazoSis() As Date
            Get
                ' Meaningful only when SOE_PrazoSisSpecified is True; otherwise it may be the
                ' Date.MinValue default rather than a received date.
                Return Me.sOE_PrazoSisField
            End Get
            Set(ByVal value As Date)
                ' Setting a date here without also setting SOE_PrazoSisSpecified to True leaves
                ' the element off the wire.
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' The flag is what keeps the default Date.MinValue from being written as a real
                ' date when SOE_PrazoSis was never assigned.
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property SOE_Setor() As String
            Get
                ' Strings here need no Specified flag: Nothing already means the element is
                ' omitted, while an empty string is written as an empty element.
                Return Me.sOE_SetorField
            End Get
            Set(ByVal value As String)
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set(ByVal value As String)
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set(ByVal value As String)
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set(ByVal value As String)
                Me.sOE_TicketUnisysField = value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                ' Integer without a Specified companion, so 0 is written whenever no value was
                ' assigned.
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set(ByVal value As String)
                Me.sOE_UfDocLogonField = value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property SOE_Usuario() As Integer
            Get
                ' Paired with SOE_UsuarioSpecified; check the flag before treating 0 as a received
                ' value.
                Return Me.sOE_UsuarioField
            End Get
            Set(ByVal value As Integer)
                ' Remember to set SOE_UsuarioSpecified alongside this value when the element must
                ' be sent.
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                ' Always serialized; False on the wire is the same as never having been set.
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property SOE_VincRHE() As Integer
            Get
                ' Paired with SOE_VincRHESpecified, the last element in the sequence at Order 27.
                Return Me.sOE_VincRHEField
            End Get
            Set(ByVal value As Integer)
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' The flag raises a notification of its own, so binding to it works independently
                ' of SOE_VincRHE.
                Me.sOE_VincRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter in the class through RaisePropertyChanged; until a listener
        ''' subscribes it has no handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise the same event for members of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached; each call passes this
            ' instance as sender and a new event-args object naming the property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class altera1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As setorED

        '''<remarks/>
        Public Sub New()
            ' Leaves arg0 Nothing; the caller fills the field afterwards before sending an altera
            ' request.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As setorED)
            ' With IsWrapped True, WCF writes the body as an altera element in the class's wrapper
            ' namespace, with arg0 as its only child.
            MyBase.New()
            ' Stores the given setorED reference as is, so changes made to that object before the
            ' call is sent appear in the message.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class alteraResponse1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As setorED

        '''<remarks/>
        Public Sub New()
            ' Leaves return Nothing; it is filled from the return child of the alteraResponse
            ' wrapper element.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return] As setorED)
            MyBase.New()
            ' After Me. a keyword can name a member without brackets; the standalone parameter
            ' still needs them because return is reserved.
            Me.return = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaSimples1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As setorED

        '''<remarks/>
        Public Sub New()
            ' Empty form of the consultaSimples request; arg0 must be assigned before use.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As setorED)
            MyBase.New()
            ' The single body member sits at Order 0 inside the consultaSimples wrapper element.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaSimplesResponse1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As setorED

        '''<remarks/>
        Public Sub New()
            ' Reply holder for consultaSimples; return stays Nothing if the reply carries no
            ' return element.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return] As setorED)
            MyBase.New()
            ' Keeps the setorED reference it is given for the caller to read.
            Me.return = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class excluiLista

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0() As setorED

        '''<remarks/>
        Public Sub New()
            ' Leaves the array Nothing, which writes no arg0 elements at all.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0() As setorED)
            MyBase.New()
            ' The explicit element name flattens the array: two setorED items become two sibling
            ' arg0 elements directly inside excluiLista, with no enclosing array element.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class excluiListaResponse1

        '''<remarks/>
        Public Sub New()
            ' The reply has no body members, so only the empty excluiListaResponse wrapper is
            ' expected and there is nothing to read back.
            MyBase.New()
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class lista1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As setorED

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista

        '''<remarks/>
        Public Sub New()
            ' Both arguments start as Nothing; assign them before the lista request is sent.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As setorED, ByVal arg1 As propriedadesLista)
            ' The body carries arg0 at Order 0 and then arg1 at Order 1, in that order, inside the
            ' lista wrapper element.
            MyBase.New()
            Me.arg0 = arg0
            ' arg1 is stored by reference, like arg0.
            Me.arg1 = arg1
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class listaResponse

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As setorED

        '''<remarks/>
        Public Sub New()
            ' Starts with return as Nothing until the listaResponse body is read into it.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return]() As setorED)
            ' Like the excluiLista request, the array is flattened, so each setorED in the reply
            ' arrives as its own sibling return element.
            MyBase.New()
            ' Stores the array reference without copying it.
            Me.return = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class exclui1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As setorED

        '''<remarks/>
        Public Sub New()
            ' Empty form of the exclui request; arg0 must be set first.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As setorED)
            MyBase.New()
            ' A single setorED, unlike excluiLista, which takes an array under the same argument
            ' name.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class excluiResponse1

        ''' <summary>
        ''' This reply has no body members either, so only the empty excluiResponse wrapper element
        ''' is expected.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class consultaResponse1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As setorED

        '''<remarks/>
        Public Sub New()
            ' Reply holder for consultaResponse; return stays Nothing if no return element is
            ' present.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return] As setorED)
            MyBase.New()
            ' Stores the returned setorED reference for the caller.
            Me.return = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class contaResponse1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As Long

        '''<remarks/>
        Public Sub New()
            ' return is a Long value type, so it starts at 0 rather than Nothing.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return] As Long)
            ' Being a value type, return reads as 0 both when the reply says 0 and when the
            ' element is absent.
            MyBase.New()
            Me.return = [return]
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class inclui1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As setorED

        '''<remarks/>
        Public Sub New()
            ' Empty form of the inclui request; arg0 must be assigned before sending.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As setorED)
            MyBase.New()
            ' The setorED is carried as the only child of the inclui wrapper element.
            Me.arg0 = arg0
        End Sub
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://setor.gpn.det.teltalix.com/", IsWrapped:=True)> _
    Public Class incluiResponse1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://setor.gpn.det.teltalix.com/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As setorED

        '''<remarks/>
        Public Sub New()
            ' Reply holder for incluiResponse; return stays Nothing until the body is read.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return] As setorED)
            MyBase.New()
            ' Stores the returned setorED reference exactly as received.
            Me.return = [return]
        End Sub
    End Class

End Namespace
