' Carries a session record exchanged as XML: 28 elements, each written in the sequence given by
' its Order value. Seven Boolean Specified flags sit beside them, and XmlSerializer uses each flag
' only to decide whether its matching value-type element is present. Every public property wraps
' one private field. Every setter, flag setters included, stores the value and then calls
' RaisePropertyChanged with its own name. A caller that wants an optional number or date sent must
' set both the value and its Specified flag; reading XML sets both.
Option Strict Off
Option Explicit On

Namespace GpnAlegacaoWS
    
    ''' <summary>
    ''' Serializable marks the instance fields for runtime serialization, and DebuggerStepThrough
    ''' makes the debugger step over these accessors. XmlType places the type in its own XML
    ''' namespace, while every child element stays unqualified and carries no namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold the raw values and the properties return them unchanged. Value-type
        ''' fields start at 0, False or DateTime.MinValue until assigned.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Typed as Object arrays, so each item is written with its runtime type recorded in
        ''' xsi:type. An item of a class XmlSerializer was not told about cannot be written.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Each FieldSpecified flag pairs with the value field just above it. It defaults to False,
        ''' so the paired element stays out of the XML until something sets the flag True.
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
        
        Private sOE_PrazoSisField As System.DateTime
        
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
        ''' Order values 0 to 27 fix the element sequence. Once any member has an Order,
        ''' XmlSerializer requires one on every serialized member, so a new element added here needs
        ''' its own Order. A string left as Nothing is omitted.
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
        ''' With no Specified flag, an unset SES_Porta still goes out as an element holding 0, so a
        ''' receiver cannot tell it from a port really set to 0.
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
        ''' XmlElement on an array means no wrapper element: an array of three items becomes three
        ''' sibling SOE_Acoes elements. IsNullable makes a Nothing item appear as an empty element
        ''' marked xsi:nil rather than vanish, which keeps the item count.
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
        ''' Like SES_Porta, the properties SOE_CodOrganizacao, SOE_Matricula, SOE_TipoAutenticacao
        ''' and SOE_VerificaAutorizacao have no Specified flag and are always emitted, as 0 or False
        ''' when unset.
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
        
        ''' <summary>
        ''' Setting SOE_CodRetorno to 5 alone writes nothing; the element appears only when
        ''' SOE_CodRetornoSpecified is also True. On reading, a present element sets the value to 5
        ''' and the flag to True, while an absent one leaves 0 and False.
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds the flag by the
        ''' pattern of property name plus Specified, so renaming either half breaks the pairing
        ''' without any error.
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
        ''' Same pairing as SOE_CodRetorno: SOE_FuncRHE is sent only while this flag is True.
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
        ''' Controls whether SOE_IndRHE is emitted. Its setter raises its own change event, separate
        ''' from the one for the value.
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
        ''' Same repeated-element shape as SOE_Acoes: no wrapper, one SOE_Lista element per item,
        ''' and Nothing items kept as xsi:nil.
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
        ''' A Long, so it takes values beyond the Integer range. It is always written, even when 0.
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
        ''' SOE_NrDiasPrazoOpe is written only when this flag is True, so a real value of 0 days
        ''' needs the flag set to reach the XML.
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
        
        ''' <summary>
        ''' Written as xs:dateTime text, where the DateTime Kind affects the offset in the text
        ''' produced. The element is left out unless SOE_PrazoSisSpecified is True.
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
        
        ''' <summary>
        ''' String elements like this one have no Specified flag. Presence depends only on whether
        ''' the value is Nothing, and an empty string is written as an empty element.
        ''' </summary>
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
        ''' An Integer with no Specified flag, so 0 is written when unset. The setter checks no
        ''' range and accepts any value.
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
        ''' SOE_Usuario follows the Specified pattern: setting it to 12 without also setting
        ''' SOE_UsuarioSpecified to True sends no SOE_Usuario element at all.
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
        
        ''' <summary>
        ''' The last of the seven flags. SOE_VincRHE, at Order 27, is the final element and is
        ''' written only when this flag is True.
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
        ''' The INotifyPropertyChanged event. No handler is attached inside the class, so any
        ''' subscribers come from outside it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for whatever name is passed, with no equality check, so assigning the
        ''' same value again still notifies. RaiseEvent does nothing when no handler is attached.
        ''' The method is Protected, so a subclass can raise the event too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
