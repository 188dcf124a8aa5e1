Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace HabRecCnhWS
    
    ''' <summary>
    ''' Known type of the consultaDadosCNH request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class consultaDadosCNH
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. It starts as Nothing, and while it stays Nothing the serializer
        ''' writes no arg0 element, so the request reaches the service with no search record inside
        ''' the wrapper.
        ''' </summary>
        Private arg0Field As recCnhPesqED

        ''' <summary>
        ''' Order 0 is the only ordered element here. XmlSerializer requires every other serialized
        ''' member of a type to set Order once any one of them does, so a new element in this class
        ''' needs its own Order, such as 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As recCnhPesqED
            Get
                ' Returns the stored reference itself, not a copy. A caller that edits the
                ' recCnhPesqED it gets back is editing the object this request will send, and no
                ' PropertyChanged is raised for such edits.
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the notification, so a handler that reads arg0
                ' already sees the new object. No equality check is made, so assigning the same
                ' object twice raises the event twice.
                Me.arg0Field = value
                ' The string matches the property name and also the element name arg0 that the
                ' serializer writes, since no ElementName is given.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Each class in this file declares its own event, so a handler attached to one instance
        ''' hears only that instance's own property changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise the event for properties it adds. Every setter
        ''' here calls it after storing the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting properties on a
            ' fresh request with no listeners runs no handler code at all.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the consultaDadosCNH reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class consultaDadosCNHResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the record read from the reply. It stays Nothing when the reply has no return
        ''' element, so callers must allow for Nothing before reading its fields.
        ''' </summary>
        Private returnField As recCnhED

        ''' <summary>
        ''' The name is bracketed because Return is a Visual Basic keyword. The XML element and the
        ''' name given to RaisePropertyChanged are both the plain word return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As recCnhED
            Get
                ' Hands back the same recCnhED instance held here, so reading it twice yields one
                ' shared object, not two copies.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The unbracketed name is how data binding and reflection see this property, so a
                ' binding on return is refreshed by this call.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The serializer fills a reply by calling the setters, so this fires once per element
        ''' read, before any caller has had a chance to attach a handler.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the isUltimoFormulario reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class isUltimoFormularioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Boolean with no Specified partner, so it is always written and always read. A reply
        ''' that lacks the element leaves it False, which cannot be told apart from an explicit
        ''' false sent by the service.
        ''' </summary>
        Private returnField As Boolean

        ''' <summary>
        ''' Order 0 as the single ordered element, under the same rule that all serialized members
        ''' of a type carry an Order once one does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As Boolean
            Get
                ' Returns the stored flag; before any reply is read it is False, the Boolean
                ' default.
                Return Me.returnField
            End Get
            Set
                ' Assigning True when it is already True still raises the event, since the setter
                ' does not compare the old and new values.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Declared separately from the other classes' events; handlers on a
        ''' consultaDadosCNHResponse never hear this reply's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the pesquisaCondutorFormAntigo request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class pesquisaCondutorFormAntigo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same shape as the consultaDadosCNH request: a recCnhPesqED under arg0, left out of the
        ''' XML while it is Nothing.
        ''' </summary>
        Private arg0Field As recCnhPesqED

        ''' <summary>
        ''' No namespace prefix is written on arg0 because of the Unqualified form; only the wrapper
        ''' type carries the namespace given in XmlType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As recCnhPesqED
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
        ''' Same direct RaiseEvent as the other small classes here, with no local copy of the
        ''' handler list.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Record of one licence withdrawal: holder, licence, document and request details, plus the
    ''' session in dadosSessao. Serialisation follows the same rules as sessionED. Elements whose
    ''' matching ...Specified flag is False are left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class recCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields have no Specified partner. Nothing leaves the element out, while an empty
        ''' string is written as an empty element, so the service receives the two differently.
        ''' </summary>
        Private clienteDestinoReqGpdField As String

        Private cnhCategoriaField As String

        ''' <summary>
        ''' Value fields default to 0. The paired flag, not the value, decides whether the element
        ''' is sent, so a real 0 can be sent by setting the flag True.
        ''' </summary>
        Private cnhNroFormField As Long

        ''' <summary>
        ''' Each ...FieldSpecified here defaults to False, as in sessionED. Value-type properties in
        ''' this class are omitted until their flag is set.
        ''' </summary>
        Private cnhNroFormFieldSpecified As Boolean

        ''' <summary>
        ''' Each value-type field from here down to rowNum has a Boolean partner declared right
        ''' after it, following the same pairing as cnhNroForm.
        ''' </summary>
        Private cnhNumeroField As Long

        Private cnhNumeroFieldSpecified As Boolean

        ''' <summary>
        ''' Integer field; its 0 default is held in memory but only written once cnhPaisSpecified is
        ''' True.
        ''' </summary>
        Private cnhPaisField As Integer

        Private cnhPaisFieldSpecified As Boolean

        ''' <summary>
        ''' cnhSamdEmissao and cnhSamdValidade are plain Integers. No format or range is checked
        ''' when they are set, so any Integer, negatives included, is stored and sent as given.
        ''' </summary>
        Private cnhSamdEmissaoField As Integer

        Private cnhSamdEmissaoFieldSpecified As Boolean

        Private cnhSamdValidadeField As Integer

        Private cnhSamdValidadeFieldSpecified As Boolean

        Private cnhSituacaoMensagemField As String

        ''' <summary>
        ''' SByte field with 0 as its default, so an unset cnhTipo reads back as 0 here.
        ''' </summary>
        Private cnhTipoField As SByte

        Private cnhTipoFieldSpecified As Boolean

        Private cnhUfField As String

        ''' <summary>
        ''' Long field, used as it stands. It holds any 64-bit value, up to
        ''' 9,223,372,036,854,775,807.
        ''' </summary>
        Private codIndivKgid251Field As Long

        Private codIndivKgid251FieldSpecified As Boolean

        Private codServField As Integer

        Private codServFieldSpecified As Boolean

        Private cpfField As Long

        Private cpfFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing until assigned. A Nothing session is left out of the XML entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date field; its value is kept here even while the flag withholds it from the XML.
        ''' </summary>
        Private dthFragmentacaoField As Date

        Private dthFragmentacaoFieldSpecified As Boolean

        ''' <summary>
        ''' ident, identOrgao and identUf are Strings with no flags, so each one is sent whenever it
        ''' is not Nothing.
        ''' </summary>
        Private identField As String

        Private identOrgaoField As String

        Private identTipoField As SByte

        Private identTipoFieldSpecified As Boolean

        Private identUfField As String

        Private indPermissaoField As SByte

        Private indPermissaoFieldSpecified As Boolean

        Private indRecolheField As SByte

        Private indRecolheFieldSpecified As Boolean

        Private nomeField As String

        Private nroReqField As Long

        Private nroReqFieldSpecified As Boolean

        Private origemDadoField As String

        ''' <summary>
        ''' Integer field, 0 until set, and sent only when rowNumSpecified is True.
        ''' </summary>
        Private rowNumField As Integer

        Private rowNumFieldSpecified As Boolean

        ''' <summary>
        ''' The last field. Declaration order of the fields has no effect on the XML; element order
        ''' comes only from the Order values on the properties.
        ''' </summary>
        Private setorDestinoReqGpdField As String

        ''' <summary>
        ''' Order 0 makes this the first child of a recCnhED element. Elements are written in Order
        ''' sequence from 0 through 25, whatever order the properties were assigned in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteDestinoReqGpd() As String
            Get
                ' Returns Nothing until a value is assigned or read from XML.
                Return Me.clienteDestinoReqGpdField
            End Get
            Set
                ' The name passed here must match the property name exactly. Data bindings match
                ' on this string, and a mismatch leaves bound controls unrefreshed.
                Me.clienteDestinoReqGpdField = value
                Me.RaisePropertyChanged("clienteDestinoReqGpd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhCategoria() As String
            Get
                Return Me.cnhCategoriaField
            End Get
            Set
                Me.cnhCategoriaField = value
                Me.RaisePropertyChanged("cnhCategoria")
            End Set
        End Property

        ''' <summary>
        ''' Long element whose writing is governed by cnhNroFormSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cnhNroForm() As Long
            Get
                Return Me.cnhNroFormField
            End Get
            Set
                ' Setting the value does not set cnhNroFormSpecified. For example, cnhNroForm = 5
                ' with the flag still False produces no cnhNroForm element at all.
                Me.cnhNroFormField = value
                Me.RaisePropertyChanged("cnhNroForm")
            End Set
        End Property

        ''' <summary>
        ''' Controls whether cnhNroForm is written. It is True after reading only when the element
        ''' was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNroFormSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag out of the XML itself; the serializer pairs it with
                ' cnhNroForm by the name with Specified appended.
                Return Me.cnhNroFormFieldSpecified
            End Get
            Set
                ' Raises its own name, so a listener bound to cnhNroForm is not told when only the
                ' flag changes.
                Me.cnhNroFormFieldSpecified = value
                Me.RaisePropertyChanged("cnhNroFormSpecified")
            End Set
        End Property

        ''' <summary>
        ''' To send this number, set cnhNumeroSpecified to True as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cnhNumero() As Long
            Get
                Return Me.cnhNumeroField
            End Get
            Set
                Me.cnhNumeroField = value
                Me.RaisePropertyChanged("cnhNumero")
            End Set
        End Property

        ''' <summary>
        ''' Flag paired with cnhNumero by name; renaming either one breaks the pairing and changes
        ''' what is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNumeroSpecified() As Boolean
            Get
                Return Me.cnhNumeroFieldSpecified
            End Get
            Set
                ' Setting the flag back to False after a value was assigned withholds the element
                ' but keeps the number in memory.
                Me.cnhNumeroFieldSpecified = value
                Me.RaisePropertyChanged("cnhNumeroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer written only while cnhPaisSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cnhPais() As Integer
            Get
                Return Me.cnhPaisField
            End Get
            Set
                Me.cnhPaisField = value
                Me.RaisePropertyChanged("cnhPais")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore again, so this Boolean never appears as an element of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhPaisSpecified() As Boolean
            Get
                Return Me.cnhPaisFieldSpecified
            End Get
            Set
                Me.cnhPaisFieldSpecified = value
                Me.RaisePropertyChanged("cnhPaisSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer, paired with cnhSamdEmissaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property cnhSamdEmissao() As Integer
            Get
                Return Me.cnhSamdEmissaoField
            End Get
            Set
                Me.cnhSamdEmissaoField = value
                Me.RaisePropertyChanged("cnhSamdEmissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdEmissaoSpecified() As Boolean
            Get
                Return Me.cnhSamdEmissaoFieldSpecified
            End Get
            Set
                Me.cnhSamdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdEmissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer, paired with cnhSamdValidadeSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property cnhSamdValidade() As Integer
            Get
                Return Me.cnhSamdValidadeField
            End Get
            Set
                Me.cnhSamdValidadeField = value
                Me.RaisePropertyChanged("cnhSamdValidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdValidadeSpecified() As Boolean
            Get
                Return Me.cnhSamdValidadeFieldSpecified
            End Get
            Set
                Me.cnhSamdValidadeFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdValidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String with no flag, sent whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property cnhSituacaoMensagem() As String
            Get
                Return Me.cnhSituacaoMensagemField
            End Get
            Set
                Me.cnhSituacaoMensagemField = value
                Me.RaisePropertyChanged("cnhSituacaoMensagem")
            End Set
        End Property

        ''' <summary>
        ''' SByte limits the value to the range -128 to 127. Assigning a larger Integer fails with
        ''' OverflowException under Option Strict conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property cnhTipo() As SByte
            Get
                ' Returns the stored SByte unchanged; no check is made here beyond what the type
                ' itself allows.
                Return Me.cnhTipoField
            End Get
            Set
                Me.cnhTipoField = value
                Me.RaisePropertyChanged("cnhTipo")
            End Set
        End Property

        ''' <summary>
        ''' Flag for cnhTipo; with it False a stored cnhTipo of 0 and an unset one look the same to
        ''' the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhTipoSpecified() As Boolean
            Get
                Return Me.cnhTipoFieldSpecified
            End Get
            Set
                Me.cnhTipoFieldSpecified = value
                Me.RaisePropertyChanged("cnhTipoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property cnhUf() As String
            Get
                Return Me.cnhUfField
            End Get
            Set
                Me.cnhUfField = value
                Me.RaisePropertyChanged("cnhUf")
            End Set
        End Property

        ''' <summary>
        ''' Long element, used as it stands, and written only while codIndivKgid251Specified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property codIndivKgid251() As Long
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element paired with codServSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property codServ() As Integer
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property

        ''' <summary>
        ''' After reading, True only when the reply carried codServ.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Stored as a Long, so any leading zeros in the number are not kept. The value is written
        ''' only while cpfSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property

        ''' <summary>
        ''' With this False the cpf element is absent even when cpf holds a non-zero number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nested session. Changes made to the inner sessionED raise that object's own
        ''' PropertyChanged, not this class's, so listeners here are not told.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the same sessionED instance stored here, so edits made through it change
                ' what this record sends.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Replacing the whole session raises dadosSessao here; it is the only session
                ' change that listeners of this class hear.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Sent only with dthFragmentacaoSpecified set True. An unset Date is 1 January 0001.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthFragmentacao() As Date
            Get
                Return Me.dthFragmentacaoField
            End Get
            Set
                Me.dthFragmentacaoField = value
                Me.RaisePropertyChanged("dthFragmentacao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthFragmentacao, paired by name like the others.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFragmentacaoSpecified() As Boolean
            Get
                Return Me.dthFragmentacaoFieldSpecified
            End Get
            Set
                ' Raises the flag's own name, separate from dthFragmentacao.
                Me.dthFragmentacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthFragmentacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String with no flag, omitted only while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property ident() As String
            Get
                Return Me.identField
            End Get
            Set
                Me.identField = value
                Me.RaisePropertyChanged("ident")
            End Set
        End Property

        ''' <summary>
        ''' String with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property identOrgao() As String
            Get
                Return Me.identOrgaoField
            End Get
            Set
                Me.identOrgaoField = value
                Me.RaisePropertyChanged("identOrgao")
            End Set
        End Property

        ''' <summary>
        ''' Same SByte range rule as cnhTipo. It is written only while identTipoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property identTipo() As SByte
            Get
                Return Me.identTipoField
            End Get
            Set
                Me.identTipoField = value
                Me.RaisePropertyChanged("identTipo")
            End Set
        End Property

        ''' <summary>
        ''' Flag for identTipo, XmlIgnore so it is never sent itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property identTipoSpecified() As Boolean
            Get
                Return Me.identTipoFieldSpecified
            End Get
            Set
                Me.identTipoFieldSpecified = value
                Me.RaisePropertyChanged("identTipoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property identUf() As String
            Get
                Return Me.identUfField
            End Get
            Set
                Me.identUfField = value
                Me.RaisePropertyChanged("identUf")
            End Set
        End Property

        ''' <summary>
        ''' SByte value, written only while indPermissaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property indPermissao() As SByte
            Get
                ' Returns the stored SByte as is.
                Return Me.indPermissaoField
            End Get
            Set
                Me.indPermissaoField = value
                Me.RaisePropertyChanged("indPermissao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for indPermissao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indPermissaoSpecified() As Boolean
            Get
                Return Me.indPermissaoFieldSpecified
            End Get
            Set
                Me.indPermissaoFieldSpecified = value
                Me.RaisePropertyChanged("indPermissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' SByte value, written only while indRecolheSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property indRecolhe() As SByte
            Get
                Return Me.indRecolheField
            End Get
            Set
                Me.indRecolheField = value
                Me.RaisePropertyChanged("indRecolhe")
            End Set
        End Property

        ''' <summary>
        ''' Flag for indRecolhe; after reading it shows whether the reply carried that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRecolheSpecified() As Boolean
            Get
                Return Me.indRecolheFieldSpecified
            End Get
            Set
                Me.indRecolheFieldSpecified = value
                Me.RaisePropertyChanged("indRecolheSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String with no flag; Nothing leaves nome out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        ''' <summary>
        ''' Written only while nroReqSpecified is True. The default is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroReq() As Long
            Get
                Return Me.nroReqField
            End Get
            Set
                Me.nroReqField = value
                Me.RaisePropertyChanged("nroReq")
            End Set
        End Property

        ''' <summary>
        ''' After reading, True only when the element appeared, so a False flag lets a caller tell a
        ''' missing nroReq from a sent 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroReqSpecified() As Boolean
            Get
                Return Me.nroReqFieldSpecified
            End Get
            Set
                Me.nroReqFieldSpecified = value
                Me.RaisePropertyChanged("nroReqSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property origemDado() As String
            Get
                Return Me.origemDadoField
            End Get
            Set
                Me.origemDadoField = value
                Me.RaisePropertyChanged("origemDado")
            End Set
        End Property

        ''' <summary>
        ''' Written only while rowNumSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property rowNum() As Integer
            Get
                ' Returns 0 until set or read.
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property

        ''' <summary>
        ''' Flag for rowNum.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Highest Order in this class. A new element after it needs Order 26.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property setorDestinoReqGpd() As String
            Get
                ' String; while it is Nothing this last element is not written.
                Return Me.setorDestinoReqGpdField
            End Get
            Set
                Me.setorDestinoReqGpdField = value
                Me.RaisePropertyChanged("setorDestinoReqGpd")
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged below reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local copy as in sessionED. It guards against a handler being removed between
            ' the null check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not applies to the whole Is test, so the call runs only when at least one handler is
            ' attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me, so a handler shared between several records can tell which one
                ' changed; the arguments carry only the property name, not the old or new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
