Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace HabRecCnhWS
    
    ''' <summary>
    ''' Search data for the form lookup. XmlSerializer writes the elements in Order sequence. Once
    ''' any member has an Order, every serialized member must have one, so a new property needs the
    ''' next number after 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class recCnhPesqED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-type field has a matching Specified flag. XmlSerializer writes the element
        ''' only when that flag is True, and it sets the flag itself when the element is present on
        ''' reading.
        ''' </summary>
        Private buscaDestinoField As Boolean
        
        ''' <summary>
        ''' This flag and each flag below start False, so a new instance with no flags set writes no
        ''' value-type child elements. Only a non-Nothing dadosSessao would then be written.
        ''' </summary>
        Private buscaDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing store for codIndiv, starting at 0. XmlSerializer reaches it only through the
        ''' public property, so the property's attributes decide the element name and position, not
        ''' this field.
        ''' </summary>
        Private codIndivField As Long
        
        ''' <summary>
        ''' Kept apart from codIndivField, so the value and the flag can disagree. A stored value
        ''' with this flag False is kept in memory but not sent.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0. Read it together with codServFieldSpecified: 0 alone does not show whether
        ''' a caller ever set it.
        ''' </summary>
        Private codServField As Integer
        
        Private codServFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts as Nothing. The sessionED stored here is held by reference, so later edits to its
        ''' own properties change what this search sends without raising PropertyChanged on
        ''' recCnhPesqED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Long, so assigning an Integer form number widens without an explicit conversion under
        ''' Option Strict On.
        ''' </summary>
        Private nroFormCnhField As Long
        
        ''' <summary>
        ''' Pairs with nroFormCnhField. Leaving it False drops the form number from the request even
        ''' when a number was stored.
        ''' </summary>
        Private nroFormCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0 and is paired with registroFieldSpecified below, like every other numeric
        ''' field in this class.
        ''' </summary>
        Private registroField As Long
        
        Private registroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for samdEmissao. It is sent only through the flag in the next field.
        ''' </summary>
        Private samdEmissaoField As Integer
        
        Private samdEmissaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0, which lies inside the SByte range. Every value this field can hold
        ''' therefore fits the element type.
        ''' </summary>
        Private tipoRegistroField As SByte
        
        Private tipoRegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Setting buscaDestino to False while buscaDestinoSpecified is False leaves the element
        ''' out entirely. An explicit False is sent only once the flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property buscaDestino() As Boolean
            Get
                ' Returns the stored value whether or not buscaDestinoSpecified is True. A False
                ' read here cannot tell an unset value from an explicit False, so check the flag
                ' too.
                Return Me.buscaDestinoField
            End Get
            Set
                ' The field is assigned before the notification is raised, so a PropertyChanged
                ' handler that reads buscaDestino already sees the new value.
                Me.buscaDestinoField = Value
                ' Setting the value leaves buscaDestinoSpecified untouched. Callers who want the
                ' element sent must set both before serializing, in either order.
                Me.RaisePropertyChanged("buscaDestino")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property buscaDestinoSpecified() As Boolean
            Get
                ' XmlSerializer reads this getter before writing buscaDestino to decide whether
                ' the element appears at all.
                Return Me.buscaDestinoFieldSpecified
            End Get
            Set
                Me.buscaDestinoFieldSpecified = Value
                ' The flag raises a notification under its own name. A listener watching only
                ' buscaDestino is not told when just the flag changes.
                Me.RaisePropertyChanged("buscaDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting codIndiv to 123 on its own sends nothing. codIndivSpecified must also be True
        ''' for the value to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Long
            Get
                ' Reads back the stored Long even when codIndivSpecified is False, so a 0 here may
                ' be either unset or an explicit zero.
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = Value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with codIndiv only by name, the element property's name
        ''' plus the suffix Specified. Renaming either side breaks the pairing, and codIndiv is then
        ''' always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                ' Setting this back to False after a value was assigned keeps the number in
                ' codIndivField but drops it from the next request.
                Me.codIndivFieldSpecified = Value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codServ is an Integer with its own flag. An unflagged 0 and an unset value look the same
        ''' to the serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codServ() As Integer
            Get
                ' Returns 0 until assigned. With codServSpecified False, that 0 is never sent.
                Return Me.codServField
            End Get
            Set
                Me.codServField = Value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag also describes incoming data. After XmlSerializer fills an object from XML
        ''' without a codServ element, the flag stays False and codServ stays 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = Value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a reference type, so it has no Specified flag. Nothing leaves the element out,
        ''' and any instance is written with all of its members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the held instance itself. Code that edits the returned sessionED changes
                ' this search's data directly.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Replacing the instance raises dadosSessao here. Edits made inside a sessionED
                ' raise only that object's own PropertyChanged.
                Me.dadosSessaoField = Value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Long holds form numbers above Integer's 2,147,483,647. The value still needs
        ''' nroFormCnhSpecified set to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroFormCnh() As Long
            Get
                ' Like the other flagged getters, this returns the number even when it will not be
                ' serialized.
                Return Me.nroFormCnhField
            End Get
            Set
                ' Assigning an Integer here needs no conversion under Option Strict On, because
                ' Integer to Long cannot lose data.
                Me.nroFormCnhField = Value
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFormCnhSpecified() As Boolean
            Get
                Return Me.nroFormCnhFieldSpecified
            End Get
            Set
                ' Only this flag decides whether nroFormCnh goes out. The stored number itself is
                ' never tested for 0.
                Me.nroFormCnhFieldSpecified = Value
                Me.RaisePropertyChanged("nroFormCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule: registro is omitted unless registroSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property registro() As Long
            Get
                ' Returns 0 until assigned. That 0 is written only if registroSpecified has been
                ' set True.
                Return Me.registroField
            End Get
            Set
                Me.registroField = Value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set
                ' Setting True with registro still at 0 sends an explicit 0 element rather than
                ' leaving it out.
                Me.registroFieldSpecified = Value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' samdEmissao is an Integer and is sent only with samdEmissaoSpecified set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property samdEmissao() As Integer
            Get
                ' The getter ignores samdEmissaoSpecified, so reading it says nothing about
                ' whether the value will be sent.
                Return Me.samdEmissaoField
            End Get
            Set
                Me.samdEmissaoField = Value
                Me.RaisePropertyChanged("samdEmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEmissaoSpecified() As Boolean
            Get
                Return Me.samdEmissaoFieldSpecified
            End Get
            Set
                ' Either order works, setting this flag before or after samdEmissao. The
                ' serializer reads both only when writing.
                Me.samdEmissaoFieldSpecified = Value
                Me.RaisePropertyChanged("samdEmissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte maps to xs:byte, range -128 to 127. Converting an Integer of 200 with CSByte
        ''' throws OverflowException before any request is built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoRegistro() As SByte
            Get
                ' Assigning this SByte to an Integer widens implicitly under Option Strict On. The
                ' reverse direction needs an explicit conversion.
                Return Me.tipoRegistroField
            End Get
            Set
                ' The setter adds no check of its own. Any value the SByte type can hold is stored
                ' and, with the flag set, sent.
                Me.tipoRegistroField = Value
                Me.RaisePropertyChanged("tipoRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRegistroSpecified() As Boolean
            Get
                Return Me.tipoRegistroFieldSpecified
            End Get
            Set
                ' With this flag True and tipoRegistro never assigned, an explicit 0 is written.
                Me.tipoRegistroFieldSpecified = Value
                Me.RaisePropertyChanged("tipoRegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised after every set, even when the value is unchanged, on the thread that did the
        ''' set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The names passed here must match the property names exactly, or binding listeners ignore
        ''' the notification. When no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so a derived class can raise notifications for properties it adds. Each
            ' call builds a new PropertyChangedEventArgs and passes Me as sender, so one handler
            ' can serve several instances.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Operator session details, sent as recCnhPesqED.dadosSessao. Some members always go out on
    ''' the wire, while others need their Specified flag, so check each one before relying on a
    ''' default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, like every String field in this class. The property keeps no flag for
        ''' it.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Starts as Nothing, which writes no SOE_Acoes elements. An empty array also writes none,
        ''' so both give the same XML.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' No flag pairs with this field, unlike sOE_CodRetornoField below, so its 0 default is
        ''' always sent.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Pairs with sOE_CodRetornoField. It starts False, so a new sessionED omits
        ''' SOE_CodRetorno.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        ''' <summary>
        ''' Integer with a flag. Storing a value here alone does not get it written.
        ''' </summary>
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        ''' <summary>
        ''' Flagged the same way as sOE_FuncRHEField.
        ''' </summary>
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the items written as repeated SOE_Lista elements. Nothing and an empty array both
        ''' write none.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' No flag, so its 0 default is always written.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        ''' <summary>
        ''' Flagged Integer. A count stored here stays local until its Specified flag is set True.
        ''' </summary>
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Starts at Date.MinValue, the Date default. Only the flag in the next field decides
        ''' whether any Date is sent.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        ''' <summary>
        ''' On reading, XmlSerializer sets this True when SOE_PrazoSis is present, so callers can
        ''' tell a received date from the default.
        ''' </summary>
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        ''' <summary>
        ''' No flag pairs with this Integer.
        ''' </summary>
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        ''' <summary>
        ''' The last flagged Integer in this class apart from sOE_VincRHEField, and it follows the
        ''' same omission rule.
        ''' </summary>
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with no flag, so False and unset look the same on the wire.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        ''' <summary>
        ''' Pairs with sOE_VincRHEField and starts False.
        ''' </summary>
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members need no flag. Nothing leaves the element out, while an empty string is
        ''' written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                ' Returns Nothing until assigned.
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = Value
                ' The name raised is the property's, SES_Mensagem, with a capital S, not the
                ' field's lower-case prefix. Bindings match on the property name.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified writes this element in no namespace, while the type itself sits in the
        ''' namespace set on the class. Receivers therefore match it by bare local name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                ' Returns Nothing until assigned, and a Nothing here leaves SES_Nro_IP out of the
                ' XML.
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = Value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' Element, not array, mapping: each item is written as its own SOE_Acoes element with no
        ''' wrapper. IsNullable writes a Nothing item as an element marked xsi:nil. Items are typed
        ''' Object, so each is written with an xsi:type naming its runtime type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' Returns the array itself. Changing an item in place raises no PropertyChanged;
                ' only assigning a new array through the setter does.
                Return Me.sOE_AcoesField
            End Get
            Set
                ' Stores the caller's array reference, so the caller and this object share it
                ' afterwards. Later edits through either one show up in the next serialization.
                Me.sOE_AcoesField = Value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' This member has no Specified flag, so it is always written. An unset value goes out as
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                ' Returns 0 until assigned, and that 0 is what gets serialized.
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = Value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike SOE_CodOrganizacao, this value is written only when SOE_CodRetornoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                ' Read this together with SOE_CodRetornoSpecified. After XmlSerializer fills an
                ' object from XML without the element, this is 0 and the flag is False.
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = Value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. Its name must stay SOE_CodRetorno plus
        ''' Specified for XmlSerializer to pair them.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A String element, left out while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = Value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only with SOE_FuncRHESpecified set. The same holds for SOE_IndRHE,
        ''' SOE_NrDiasPrazoOpe, SOE_Usuario and SOE_VincRHE.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = Value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this to False drops SOE_FuncRHE from the next write but keeps the stored
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at position 7 in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = Value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Integer whether or not SOE_IndRHESpecified is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = Value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore with the name pairing rule that applies to every flag here.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                Me.sOE_IndRHEFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same repeated-element layout and nil handling as SOE_Acoes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property SOE_Lista() As Object()
            Get
                ' Returns the shared array itself, the same way SOE_Acoes does.
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = Value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, as 0 when unset, because this Long has no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Matricula() As Long
            Get
                ' Returns 0 until assigned, and that 0 is sent because there is no flag.
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = Value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        ''' <summary>
        ''' String element, left out while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = Value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = Value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting this to 30 without SOE_NrDiasPrazoOpeSpecified sends no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                ' Returns the stored count even when it will not be sent.
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = Value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        ''' <summary>
        ''' This must be set True for SOE_NrDiasPrazoOpe to appear. It is also set by XmlSerializer
        ''' when a reply carries the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at position 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set
                Me.sOE_OrgSCAField = Value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when SOE_PrazoSisSpecified is True. Otherwise the element is left out, and
        ''' the Date default is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                ' XmlSerializer writes this Date as xs:dateTime, and its Kind decides the zone
                ' part: Utc adds Z, Local adds an offset, and Unspecified adds none.
                Return Me.sOE_PrazoSisField
            End Get
            Set
                ' The assigned Date is stored with its Kind unchanged. The setter converts
                ' nothing, so the zone written depends on how the caller built the value.
                Me.sOE_PrazoSisField = Value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                ' False on a new instance, so a Date assigned without this flag never reaches the
                ' XML.
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String elements from position 16 through 20 follow the same Nothing-means-omitted rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = Value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = Value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = Value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                ' The setter stores the string as given, with no trimming or length check.
                Me.sOE_TicketField = Value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set
                Me.sOE_TicketUnisysField = Value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, as 0 when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                ' Returns 0 until assigned, and that 0 is written because the member has no flag.
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = Value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at position 22.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = Value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at position 23, left out while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set
                Me.sOE_UfDocLogonField = Value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged Integer at position 24. Its value is sent only with SOE_UsuarioSpecified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = Value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same name pairing rule as every other Specified flag here.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This Boolean has no flag, so it is always written, as False when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                ' Returns False until assigned, and that False is serialized.
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = Value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This member holds the highest Order in sessionED, 26. A new serialized member here needs
        ''' 27, since each serialized member needs its own Order once any has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VincRHE() As Integer
            Get
                ' Returns the stored value whether or not SOE_VincRHESpecified is set.
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = Value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with SOE_VincRHE by name. It starts False, so the element is omitted until set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set
                Me.sOE_VincRHEFieldSpecified = Value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised after every set in this class, the same way as in recCnhPesqED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender with a new PropertyChangedEventArgs per call. When no handler is
            ' attached, nothing happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one recCnhPesqED as the unqualified element arg0. Nothing for arg0 leaves the
    ''' element out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class listaFormularios
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, so a new listaFormularios carries no search data until arg0 is
        ''' assigned.
        ''' </summary>
        Private arg0Field As recCnhPesqED
        
        ''' <summary>
        ''' Form Unqualified writes arg0 in no namespace, while listaFormularios itself uses the
        ''' namespace set on the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recCnhPesqED
            Get
                ' Returns the held recCnhPesqED itself. Edits to it change the data this wrapper
                ' carries.
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given. The same recCnhPesqED can therefore be shared by
                ' more than one wrapper.
                Me.arg0Field = Value
                ' Raised only when arg0 is replaced. Changes inside the recCnhPesqED raise that
                ' object's own event instead.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Same per-set notification as the other two classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends Me as sender, so a handler attached to several wrappers can tell which one
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
