' Defines the XML data types that XmlSerializer maps to and from elements in the namespace set on
' each type. defesaRecursoED holds one record and nests a sessionED and a processoPenalidadeED;
' cancelaDefesaResponse has no data and maps to an element with no children. Each public property
' becomes an unqualified child element, written in the position fixed by its Order value.
' Value-type members that may be absent are paired with an ignored Boolean ...Specified property,
' so callers must set both the value and its flag for the element to appear. Every setter stores
' the new value and then raises PropertyChanged with that property's name.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnDefesaRecursoWS
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class defesaRecursoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a Short, so only -32768 to 32767 fit. An incoming element whose number is outside
        ''' that range makes deserialization fail instead of being truncated.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        ''' <summary>
        ''' Every Boolean ...FieldSpecified flag starts as False. On a fresh instance the serializer
        ''' therefore leaves out the matching element, even though the value field holds 0, False or
        ''' the minimum Date.
        ''' </summary>
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses Long rather than Integer, so identifiers above 2147483647 deserialize without
        ''' overflow.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified partner because it is a reference: Nothing already means "absent", and
        ''' the serializer writes no dadosSessao element in that case.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Starts at Date.MinValue. That value only reaches the XML if dthDefesaRecursoSpecified is
        ''' also True.
        ''' </summary>
        Private dthDefesaRecursoField As Date
        
        Private dthDefesaRecursoFieldSpecified As Boolean
        
        Private dthLimiteField As Date
        
        Private dthLimiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Without its Specified flag, an explicit False could not be told apart from a missing
        ''' element, since both leave this field False.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean
        
        Private indCancelaPorAntecipacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This cancellation indicator is an Integer with a presence flag, while indCancelamento
        ''' below is a String with none. The two need different handling for "not sent".
        ''' </summary>
        Private indCancelaVirtualField As Integer
        
        Private indCancelaVirtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String members here have no Specified partner. Nothing omits the element, while an
        ''' empty string is written as an empty element, so the two reach the receiver differently.
        ''' </summary>
        Private indCancelamentoField As String
        
        Private indRecurso2Field As String
        
        Private indVirtualField As String
        
        Private motivoExclusaoRecursoField As String
        
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to a nested object. As with dadosSessao, Nothing suppresses the element and a
        ''' non-Nothing instance is written with its own child elements.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' The three valorLimite fields are Integers, each paired with its own presence flag.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer
        
        Private valorLimiteAlegacaoFieldSpecified As Boolean
        
        Private valorLimiteObservacaoField As Integer
        
        Private valorLimiteObservacaoFieldSpecified As Boolean
        
        Private valorLimiteParecerField As Integer
        
        Private valorLimiteParecerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 16 fix this class's element sequence, and XmlSerializer requires every
        ''' serialized member to carry one once any does. Adding a member means giving it an Order
        ''' and keeping the sequence the receiver expects. Form Unqualified writes the child element
        ''' without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                ' Stores before notifying, so a PropertyChanged handler that reads the property
                ' back sees the new value.
                Me.codGddTpDefesaRecursoField = value
                ' Raised on every assignment, including one that repeats the current value, so
                ' listeners cannot use the event as proof that the data changed.
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the
        ''' member name plus "Specified" and reads it to decide whether codGddTpDefesaRecurso is
        ''' written. When reading, the serializer sets it to True if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                ' Changing the flag leaves the stored value untouched. Turning it off hides the
                ' value from serialization without clearing it, and turning it on later writes
                ' whatever value is held.
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when codProcessoPenalidadeSpecified is True. A caller that sets just this
        ''' property sends no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested session object is written at position 2 as a dadosSessao element, with its
        ''' own members as unqualified children in sessionED's order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an xs:dateTime string. The Kind of the assigned Date affects whether an
        ''' offset or Z suffix appears, so Local and Utc values of the same clock time produce
        ''' different text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthDefesaRecurso() As Date
            Get
                Return Me.dthDefesaRecursoField
            End Get
            Set
                Me.dthDefesaRecursoField = value
                Me.RaisePropertyChanged("dthDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside dthDefesaRecurso. Otherwise the date is silently dropped
        ''' from the outgoing XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDefesaRecursoSpecified() As Boolean
            Get
                Return Me.dthDefesaRecursoFieldSpecified
            End Get
            Set
                Me.dthDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("dthDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as dthDefesaRecurso: the value and dthLimiteSpecified are independent, and
        ''' both must be set for position 4 to appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthLimite() As Date
            Get
                Return Me.dthLimiteField
            End Get
            Set
                Me.dthLimiteField = value
                Me.RaisePropertyChanged("dthLimite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimiteSpecified() As Boolean
            Get
                Return Me.dthLimiteFieldSpecified
            End Get
            Set
                Me.dthLimiteFieldSpecified = value
                Me.RaisePropertyChanged("dthLimiteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as the literal text true or false when indCancelaPorAntecipacaoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indCancelaPorAntecipacao() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoField
            End Get
            Set
                Me.indCancelaPorAntecipacaoField = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCancelaPorAntecipacaoSpecified() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoFieldSpecified
            End Get
            Set
                Me.indCancelaPorAntecipacaoFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is accepted as stored; nothing here limits it to particular indicator
        ''' values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indCancelaVirtual() As Integer
            Get
                Return Me.indCancelaVirtualField
            End Get
            Set
                Me.indCancelaVirtualField = value
                Me.RaisePropertyChanged("indCancelaVirtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCancelaVirtualSpecified() As Boolean
            Get
                Return Me.indCancelaVirtualFieldSpecified
            End Get
            Set
                Me.indCancelaVirtualFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaVirtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reference-typed, so presence is decided by Nothing versus non-Nothing, not by a flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indCancelamento() As String
            Get
                Return Me.indCancelamentoField
            End Get
            Set
                Me.indCancelamentoField = value
                Me.RaisePropertyChanged("indCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here checks the content or length of the text; whatever string is assigned is
        ''' written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indRecurso2() As String
            Get
                Return Me.indRecurso2Field
            End Get
            Set
                Me.indRecurso2Field = value
                Me.RaisePropertyChanged("indRecurso2")
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the Nothing-omits rule of the other String members; it sits at position 9 between
        ''' indRecurso2 and motivoExclusaoRecurso.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indVirtual() As String
            Get
                Return Me.indVirtualField
            End Get
            Set
                Me.indVirtualField = value
                Me.RaisePropertyChanged("indVirtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text at position 10. As with every String here, Nothing and an empty string
        ''' serialize differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoExclusaoRecurso() As String
            Get
                Return Me.motivoExclusaoRecursoField
            End Get
            Set
                Me.motivoExclusaoRecursoField = value
                Me.RaisePropertyChanged("motivoExclusaoRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 11. Like the other flagged numbers, the value 0 goes out only when
        ''' nroIntDefesaRecursoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDefesaRecurso() As Integer
            Get
                Return Me.nroIntDefesaRecursoField
            End Get
            Set
                Me.nroIntDefesaRecursoField = value
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDefesaRecursoSpecified() As Boolean
            Get
                Return Me.nroIntDefesaRecursoFieldSpecified
            End Get
            Set
                Me.nroIntDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long-valued counterpart to codProcessoPenalidade, with its own presence flag at
        ''' nroProtocoloGpdSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property takes the same name as its type. The element name and the nested type both
        ''' read processoPenalidadeED, and the element sits at position 13.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, valorLimiteAlegacao = 0 with valorLimiteAlegacaoSpecified = True writes an
        ''' element holding 0. With the flag False, nothing is written, and the receiver cannot tell
        ''' whether 0 was meant.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property valorLimiteAlegacao() As Integer
            Get
                Return Me.valorLimiteAlegacaoField
            End Get
            Set
                Me.valorLimiteAlegacaoField = value
                Me.RaisePropertyChanged("valorLimiteAlegacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteAlegacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteAlegacaoFieldSpecified
            End Get
            Set
                Me.valorLimiteAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteAlegacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 15. It follows the same value-plus-flag rule as valorLimiteAlegacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property valorLimiteObservacao() As Integer
            Get
                Return Me.valorLimiteObservacaoField
            End Get
            Set
                Me.valorLimiteObservacaoField = value
                Me.RaisePropertyChanged("valorLimiteObservacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteObservacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteObservacaoFieldSpecified
            End Get
            Set
                Me.valorLimiteObservacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteObservacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the sequence, at Order 16. A new member appended after it would take
        ''' Order 17.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property valorLimiteParecer() As Integer
            Get
                Return Me.valorLimiteParecerField
            End Get
            Set
                Me.valorLimiteParecerField = value
                Me.RaisePropertyChanged("valorLimiteParecer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteParecerSpecified() As Boolean
            Get
                Return Me.valorLimiteParecerFieldSpecified
            End Get
            Set
                Me.valorLimiteParecerFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteParecerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged, so binding frameworks can subscribe without knowing
        ''' the concrete class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels through here. Passing the property name as a literal
        ''' string means a renamed property must have its string updated too, or listeners receive
        ''' the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so setters run safely on
            ' instances nobody listens to. The sender is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The SES_ and SOE_ members keep their underscores and capital letters in the XML. Element
        ''' names come from the property names, not the lower-cased fields.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Has no Specified partner, so the port is always serialized. An unset instance sends 0.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Holds items of any type. The serializer must recognise each item's runtime type to write
        ''' it and records that type in the XML so it can be read back.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' Always written, like SES_Porta. The default 0 goes out whenever the caller leaves it
        ''' unset.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        ''' <summary>
        ''' One of the few session numbers with a presence flag. The rest of the Integer and Long
        ''' members here are sent unconditionally.
        ''' </summary>
        Private sOE_CodRetornoField As Integer
        
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing omits the element, and an empty string produces an empty one, as for every
        ''' String in this class.
        ''' </summary>
        Private sOE_EmailLogonField As String
        
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' A Long without a Specified partner, so 0 is transmitted when the caller never assigns
        ''' it.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Like the dates in defesaRecursoED, it reaches the XML only when SOE_PrazoSisSpecified is
        ''' True.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        ''' <summary>
        ''' Written on every serialization, with 0 as the value on an untouched instance.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' No presence flag, so every serialized session carries this element, defaulting to false.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders 0 to 27 fix the session's element sequence. SES_Mensagem is written first and
        ''' SOE_VincRHE last.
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
        ''' The always-present integer at position 2. Deserializing an element without a number
        ''' fails rather than leaving 0.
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
        ''' Because XmlElement sits on an array, the items are written flat. Each item becomes its
        ''' own SOE_Acoes element directly under the session element, with no wrapper. IsNullable
        ''' True writes a Nothing item as an element with xsi:nil="true", keeping its slot. A
        ''' Nothing array writes no SOE_Acoes elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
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
        ''' Position 5. It is omitted unless SOE_CodRetornoSpecified is True.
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
        ''' Set by the serializer when an incoming SOE_CodRetorno element is present. Read it before
        ''' trusting a 0 in SOE_CodRetorno.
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
        
        ''' <summary>
        ''' String at position 8, kept apart from SOE_TipoDocLogon and SOE_UfDocLogon, which come
        ''' much later in the sequence.
        ''' </summary>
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
        ''' Paired with SOE_IndRHESpecified. The neighbouring SOE_FuncRHE and SOE_VincRHE follow the
        ''' same value-plus-flag pattern.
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
        ''' Flattened in the same way as SOE_Acoes. For example, an array of three items where the
        ''' middle one is Nothing writes three consecutive SOE_Lista elements, and the second
        ''' carries xsi:nil="true".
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
        ''' Sent even when never assigned, since SOE_Matricula has no Specified flag.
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
        ''' An Integer day count with a presence flag. A negative value is stored and written
        ''' unchanged, because nothing here checks the range.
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
        ''' Same dateTime and Kind rules as the dates in defesaRecursoED, gated by
        ''' SOE_PrazoSisSpecified.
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
        
        ''' <summary>
        ''' Plain string at position 20. It is written as given, and Nothing omits it.
        ''' </summary>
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
        ''' Always serialized at position 22, as 0 when unset.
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
        ''' The only member here with a Specified flag that is set after position 24. The later
        ''' SOE_VerificaAutorizacao has no flag.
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
        ''' Written every time as true or false. False is indistinguishable from "not provided" on
        ''' the receiving side.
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
        ''' The last element of the session sequence, at Order 27. It is gated by
        ''' SOE_VincRHESpecified.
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
        ''' Each class declares its own event and raiser, so subscribing to a defesaRecursoED does
        ''' not report changes made inside its nested sessionED. Subscribe to that object
        ''' separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in sessionED with the exact property name, as in defesaRecursoED.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cancelaDefesaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The type has no properties. XmlSerializer therefore maps it to an element with no
        ''' children, and reading one yields an instance that carries no data, only this
        ''' change-notification event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
