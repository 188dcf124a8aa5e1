' Holds the XML-serialized data classes and the client proxy for a remote service with two list
' operations, lista and listaPorDtApuracaoTotalDevedor, which take the same pair of arguments and
' return arrays of devedorED. A caller fills a devedorED and a propriedadesLista, which can carry
' ordem entries, and passes them to a typed method on GfiDevedorRNImplClient. That method packs
' them into a request message object, sends it through the WCF channel and unpacks the return
' array from the response object. Every data class raises PropertyChanged from each setter, so
' instances can back data binding. Value-type fields that have a matching Specified flag are only
' put on the wire when that flag is True.
Option Strict On
Option Explicit On


Namespace GfiDevedorWS
    
    ''' <summary>
    ''' XmlType places the class in the service's XML namespace, and the serializer matches elements
    ''' by that namespace and the class name. Serializable lets formatters copy instances, and
    ''' DebuggerStepThrough makes the debugger step over these plain accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Under the ordenacao XmlElement mapping, each item becomes its own repeated element with
        ''' no wrapper, in array order. The order of entries here is the order the service receives
        ''' them.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' There is no Specified flag for this field, so it is always serialized, and it goes out
        ''' as 0 when never set.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Always serialized as well, since no Specified flag exists; it defaults to 0 if the
        ''' caller never assigns it.
        ''' </summary>
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' IsNullable makes a Nothing item inside the array go out as an element marked xsi:nil
        ''' rather than being dropped, which keeps the remaining entries in their positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                ' Raised on every assignment, even when the new array is the same one or Nothing.
                ' Changing an item inside the array raises nothing here; only replacing the whole
                ' array does.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order values 0, 1 and 2 fix the element sequence. For example, two ordem entries give
        ''' ordenacao, ordenacao, primeiro, quantidade, and renumbering would change the XML the
        ''' service reads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a fresh event args object for each call and raises the event synchronously on the
        ''' setter's thread. It is Protected so subclasses can notify with the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One sort entry inside propriedadesLista, written with crescente first and propriedade
    ''' second, as Order 0 and 1 require.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean with no Specified flag, so it is always written, as false when never set.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' A string without IsNullable, so a Nothing value is left out of the XML entirely instead
        ''' of being sent empty.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Each number and date here is paired with a Specified flag. The serializer writes the value
    ''' only when its flag is True, and it sets the flag when the element is present on receipt. A
    ''' received 0 with its flag False therefore means the element was absent, not that the value
    ''' was zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/")>  _
    Public Class tpDebitoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private cobravelField As Double
        
        ''' <summary>
        ''' Must be set True together with cobravel. For example, cobravel = 150.0 with this flag
        ''' left False sends no cobravel element at all.
        ''' </summary>
        Private cobravelFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type needs no Specified flag: when it is Nothing the element is simply
        ''' omitted.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Serialized as an XML dateTime with both date and time parts, and only when
        ''' dthApuracaoFieldSpecified is True.
        ''' </summary>
        Private dthApuracaoField As Date
        
        Private dthApuracaoFieldSpecified As Boolean
        
        Private naoCobravelField As Double
        
        Private naoCobravelFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a Short, so an incoming value outside -32768 to 32767 cannot be read into it.
        ''' </summary>
        Private tpDebitoField As Short
        
        Private tpDebitoFieldSpecified As Boolean
        
        Private valorField As Double
        
        Private valorFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cobravel() As Double
            Get
                Return Me.cobravelField
            End Get
            Set
                Me.cobravelField = value
                Me.RaisePropertyChanged("cobravel")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads it by the
        ''' Specified naming convention to decide whether cobravel is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cobravelSpecified() As Boolean
            Get
                Return Me.cobravelFieldSpecified
            End Get
            Set
                Me.cobravelFieldSpecified = value
                ' The flag setters raise a notification under their own name, separate from the
                ' value property's notification, so a binding sees two events when both are set.
                Me.RaisePropertyChanged("cobravelSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the session element between cobravel and dthApuracao. The Order values 0
        ''' to 5 here fix the element sequence the service expects.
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
        Public Property dthApuracao() As Date
            Get
                Return Me.dthApuracaoField
            End Get
            Set
                Me.dthApuracaoField = value
                Me.RaisePropertyChanged("dthApuracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthApuracaoSpecified() As Boolean
            Get
                Return Me.dthApuracaoFieldSpecified
            End Get
            Set
                Me.dthApuracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthApuracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property naoCobravel() As Double
            Get
                Return Me.naoCobravelField
            End Get
            Set
                Me.naoCobravelField = value
                Me.RaisePropertyChanged("naoCobravel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property naoCobravelSpecified() As Boolean
            Get
                Return Me.naoCobravelFieldSpecified
            End Get
            Set
                Me.naoCobravelFieldSpecified = value
                Me.RaisePropertyChanged("naoCobravelSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element position 4, after naoCobravel and before valor. It is written only when
        ''' tpDebitoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpDebito() As Short
            Get
                Return Me.tpDebitoField
            End Get
            Set
                Me.tpDebitoField = value
                Me.RaisePropertyChanged("tpDebito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDebitoSpecified() As Boolean
            Get
                Return Me.tpDebitoFieldSpecified
            End Get
            Set
                Me.tpDebitoFieldSpecified = value
                Me.RaisePropertyChanged("tpDebitoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, at Order 5. Setting valor = 0 with valorSpecified True sends an explicit
        ''' 0, while leaving the flag False sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property valor() As Double
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
                Me.RaisePropertyChanged("valor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorSpecified() As Boolean
            Get
                Return Me.valorFieldSpecified
            End Get
            Set
                Me.valorFieldSpecified = value
                Me.RaisePropertyChanged("valorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Every class here declares its own event and raiser instead of sharing a base class, so
        ''' each type notifies independently.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Only three value fields here have Specified flags: SOE_NrDiasPrazoOpe, SOE_PrazoSis and
    ''' SOE_Usuario. The other numbers and the Boolean are always serialized, as zero or false when
    ''' unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Typed as Object, so the serializer writes each item with an xsi:type naming its runtime
        ''' type. Only types the serializer knows about can be placed here.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        ''' <summary>
        ''' A Long, so it carries 64-bit values, unlike the Integer fields around it.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        ''' <summary>
        ''' Controls whether SOE_NrDiasPrazoOpe is written; its value is ignored on send while this
        ''' is False.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_PrazoSisField As Date
        
        ''' <summary>
        ''' Controls whether SOE_PrazoSis is written. An unset Date would otherwise go out as the
        ''' minimum date.
        ''' </summary>
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        ''' <summary>
        ''' SOE_Usuario is an Integer paired with the flag below, while SOE_TipoAutenticacao above
        ''' has no flag and is always sent.
        ''' </summary>
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        Private sOE_VerificaAutorizacaoField As Boolean
        
        ''' <summary>
        ''' Order runs from 0 to 15 across the sixteen serialized properties of this class. The
        ''' flags carry no Order because they are never written.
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
        ''' IsNullable means a Nothing item in this array is written as a nil element instead of
        ''' being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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
        ''' Always serialized, as false when the caller never sets it, since no Specified flag
        ''' exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two-member shape as the request body of the operation of the same name, arg0
    ''' followed by arg1, but as an XML type with change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/")>  _
    Public Class listaPorDtApuracaoTotalDevedor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the devedorED passed as the first argument, written first at Order 0.
        ''' </summary>
        Private arg0Field As devedorED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As devedorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped puts arg0 and arg1 inside one outer element named after the operation, in the
    ''' service namespace. The members are public fields, so they raise no change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorDtApuracaoTotalDevedor", WrapperNamespace:="http://devedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorDtApuracaoTotalDevedorRequest
        
        ''' <summary>
        ''' MessageBodyMember Order 0 sends arg0 before arg1. A Nothing value is left out of the
        ''' body.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/", Order:=0)>  _
        Public arg0 As devedorED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the message; it leaves
        ''' both arguments as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the references as given, so later changes to the passed objects are visible in
        ''' the message until it is sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As devedorED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorDtApuracaoTotalDevedorResponse", WrapperNamespace:="http://devedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorDtApuracaoTotalDevedorResponse
        
        ''' <summary>
        ''' Each array item becomes its own sibling element named return. The brackets escape the
        ''' Visual Basic keyword Return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As devedorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As devedorED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same body layout as the other request, but wrapped in an element named lista, so the service
    ''' routes it to the other operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://devedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/", Order:=0)>  _
        Public arg0 As devedorED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As devedorED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://devedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' The result array is read from repeated return elements inside the listaResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As devedorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As devedorED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy over a channel typed by the service contract interface. Each operation is offered
    ''' twice: a message-object form that satisfies the interface, and a convenience form taking
    ''' arg0 and arg1 that builds the message and returns just the array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GfiDevedorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of PRAGFIDEVEDORES.GfiDevedorWS.GfiDevedorRNImpl)
        Implements PRAGFIDEVEDORES.GfiDevedorWS.GfiDevedorRNImpl
        
        ''' <summary>
        ''' Picks the endpoint for this contract from the application configuration. Configuration
        ''' problems surface when the client is created or first used.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint entry from configuration, useful when several endpoints share
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry but replaces its address with this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the caller supplies both the binding and the address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this message-object overload from default IntelliSense
        ''' lists, steering callers to the two-argument form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaPorDtApuracaoTotalDevedor(ByVal request As PRAGFIDEVEDORES.GfiDevedorWS.listaPorDtApuracaoTotalDevedorRequest) As PRAGFIDEVEDORES.GfiDevedorWS.listaPorDtApuracaoTotalDevedorResponse Implements PRAGFIDEVEDORES.GfiDevedorWS.GfiDevedorRNImpl.listaPorDtApuracaoTotalDevedor
            ' Channel is created on first access using this client's endpoint. Communication and
            ' service faults raised by the call pass straight to the caller.
            Return MyBase.Channel.listaPorDtApuracaoTotalDevedor(request)
        End Function
        
        Public Function listaPorDtApuracaoTotalDevedor(ByVal arg0 As devedorED, ByVal arg1 As propriedadesLista) As devedorED()
            ' Builds the request with the parameterless constructor and assigns the arguments,
            ' which is equivalent to the two-argument constructor.
            Dim inValue As PRAGFIDEVEDORES.GfiDevedorWS.listaPorDtApuracaoTotalDevedorRequest = New PRAGFIDEVEDORES.GfiDevedorWS.listaPorDtApuracaoTotalDevedorRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Casting Me to the contract interface selects the overload that takes the message
            ' object, rather than this two-argument one.
            Dim retVal As PRAGFIDEVEDORES.GfiDevedorWS.listaPorDtApuracaoTotalDevedorResponse = CType(Me,PRAGFIDEVEDORES.GfiDevedorWS.GfiDevedorRNImpl).listaPorDtApuracaoTotalDevedor(inValue)
            ' Returns the deserialized array as is, without copying or checking it.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As PRAGFIDEVEDORES.GfiDevedorWS.listaRequest) As PRAGFIDEVEDORES.GfiDevedorWS.listaResponse Implements PRAGFIDEVEDORES.GfiDevedorWS.GfiDevedorRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Same pack, send and unpack sequence as listaPorDtApuracaoTotalDevedor, but using the
        ''' lista request and response types.
        ''' </summary>
        Public Function lista(ByVal arg0 As devedorED, ByVal arg1 As propriedadesLista) As devedorED()
            Dim inValue As PRAGFIDEVEDORES.GfiDevedorWS.listaRequest = New PRAGFIDEVEDORES.GfiDevedorWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As PRAGFIDEVEDORES.GfiDevedorWS.listaResponse = CType(Me,PRAGFIDEVEDORES.GfiDevedorWS.GfiDevedorRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
