' Defines the XML data shapes for an email web service: a medical exam record, request and
' response wrappers for the email operations, and a file attachment record. Each class is a
' property bag whose attributes tell XmlSerializer the XML namespace, the element order and the
' unqualified child form, so instances can be turned into message bodies and back. Request
' wrappers hold one arg0 payload, and response wrappers hold one return value or, for some
' operations, nothing. Every setter stores its value and then raises PropertyChanged. Value-type
' members that may be left out of the XML each have a matching Specified flag, which the caller
' must set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEmailWS
    
    ''' <summary>
    ''' XmlTypeAttribute puts this type in the service's namespace. DebuggerStepThrough makes the
    ''' debugger step over these accessors, and Serializable allows runtime serialization of the
    ''' private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class exameMedicoProntuarioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private categoriaField As String
        
        ''' <summary>
        ''' Stored as Long, so the value loses any leading zeros: a number written as 0123 is held
        ''' and serialized as 123.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' Backing flag for cnhSpecified. It starts False, so cnh is left out of the XML until
        ''' something sets the flag to True.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        Private codResultadoField As Integer
        
        Private codResultadoFieldSpecified As Boolean
        
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed member. A Nothing value means XmlSerializer writes no dadosSessao
        ''' element, and no Specified flag is needed.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date is a value type and can never be Nothing, so only dthInformacaoMedicaFieldSpecified
        ''' decides whether it is sent.
        ''' </summary>
        Private dthInformacaoMedicaField As Date
        
        Private dthInformacaoMedicaFieldSpecified As Boolean
        
        Private dthRealizacaoField As Date
        
        Private dthRealizacaoFieldSpecified As Boolean
        
        Private dthValidadeField As Date
        
        Private dthValidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified flag. Nothing leaves the element out, while an empty
        ''' string writes an empty element.
        ''' </summary>
        Private localExecucaoField As String
        
        Private nomeCondutorField As String
        
        Private peritoRespField As String
        
        Private resultadoField As String
        
        Private rgField As String
        
        Private seqExameField As Long
        
        Private seqExameFieldSpecified As Boolean
        
        Private tipoExameField As String
        
        Private ufField As String
        
        Private ufCnhField As String
        
        ''' <summary>
        ''' Order fixes where this element falls among its siblings, from categoria at 0 through
        ''' ufCnh at 16. XmlSerializer requires an Order on every serialized member once any member
        ''' has one, so a new property here needs the next free number. Unqualified form writes the
        ''' child element with no namespace prefix.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property categoria() As String
            Get
                Return Me.categoriaField
            End Get
            Set
                Me.categoriaField = value
                Me.RaisePropertyChanged("categoria")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnh() As Long
            Get
                Return Me.cnhField
            End Get
            Set
                ' Setting cnh does not set cnhSpecified. A caller who assigns 12345 but leaves the
                ' flag False sends no cnh element at all.
                Me.cnhField = value
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with cnh by the
        ''' "Specified" suffix: it reads the flag when writing, and sets it to True when it reads a
        ''' cnh element.
        ''' </summary>
        <XmlIgnore()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer defaults to 0, so without codResultadoSpecified a result code of 0 and a
        ''' missing code look the same once read back.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codResultado() As Integer
            Get
                Return Me.codResultadoField
            End Get
            Set
                Me.codResultadoField = value
                Me.RaisePropertyChanged("codResultado")
            End Set
        End Property
        
        ''' <summary>
        ''' Read back False after deserializing means the incoming XML had no codResultado element,
        ''' even though codResultado still holds 0.
        ''' </summary>
        <XmlIgnore()>  _
        Public Property codResultadoSpecified() As Boolean
            Get
                Return Me.codResultadoFieldSpecified
            End Get
            Set
                Me.codResultadoFieldSpecified = value
                Me.RaisePropertyChanged("codResultadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Works like cnh: a Long with leading zeros dropped, sent only when cpfSpecified is True.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <XmlIgnore()>  _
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
        ''' Serialized as a nested element built from the members of sessionED. Assigning a
        ''' different object raises PropertyChanged only for dadosSessao, not for any of its inner
        ''' values.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Written as an xs:dateTime value, and sent only when dthInformacaoMedicaSpecified is
        ''' True.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInformacaoMedica() As Date
            Get
                Return Me.dthInformacaoMedicaField
            End Get
            Set
                Me.dthInformacaoMedicaField = value
                Me.RaisePropertyChanged("dthInformacaoMedica")
            End Set
        End Property
        
        <XmlIgnore()>  _
        Public Property dthInformacaoMedicaSpecified() As Boolean
            Get
                Return Me.dthInformacaoMedicaFieldSpecified
            End Get
            Set
                Me.dthInformacaoMedicaFieldSpecified = value
                Me.RaisePropertyChanged("dthInformacaoMedicaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same optional-date pattern as dthInformacaoMedica, controlled by dthRealizacaoSpecified.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthRealizacao() As Date
            Get
                Return Me.dthRealizacaoField
            End Get
            Set
                Me.dthRealizacaoField = value
                Me.RaisePropertyChanged("dthRealizacao")
            End Set
        End Property
        
        <XmlIgnore()>  _
        Public Property dthRealizacaoSpecified() As Boolean
            Get
                Return Me.dthRealizacaoFieldSpecified
            End Get
            Set
                Me.dthRealizacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthRealizacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same optional-date pattern, controlled by dthValidadeSpecified.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthValidade() As Date
            Get
                Return Me.dthValidadeField
            End Get
            Set
                Me.dthValidadeField = value
                Me.RaisePropertyChanged("dthValidade")
            End Set
        End Property
        
        <XmlIgnore()>  _
        Public Property dthValidadeSpecified() As Boolean
            Get
                Return Me.dthValidadeFieldSpecified
            End Get
            Set
                Me.dthValidadeFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeSpecified")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property localExecucao() As String
            Get
                Return Me.localExecucaoField
            End Get
            Set
                Me.localExecucaoField = value
                Me.RaisePropertyChanged("localExecucao")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property peritoResp() As String
            Get
                Return Me.peritoRespField
            End Get
            Set
                Me.peritoRespField = value
                Me.RaisePropertyChanged("peritoResp")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property resultado() As String
            Get
                Return Me.resultadoField
            End Get
            Set
                Me.resultadoField = value
                Me.RaisePropertyChanged("resultado")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property rg() As String
            Get
                Return Me.rgField
            End Get
            Set
                Me.rgField = value
                Me.RaisePropertyChanged("rg")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long value sent only when seqExameSpecified is True. Otherwise a default of 0 would be
        ''' indistinguishable from a missing one.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property seqExame() As Long
            Get
                Return Me.seqExameField
            End Get
            Set
                Me.seqExameField = value
                Me.RaisePropertyChanged("seqExame")
            End Set
        End Property
        
        <XmlIgnore()>  _
        Public Property seqExameSpecified() As Boolean
            Get
                Return Me.seqExameFieldSpecified
            End Get
            Set
                Me.seqExameFieldSpecified = value
                Me.RaisePropertyChanged("seqExameSpecified")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoExame() As String
            Get
                Return Me.tipoExameField
            End Get
            Set
                Me.tipoExameField = value
                Me.RaisePropertyChanged("tipoExame")
            End Set
        End Property
        
        ''' <summary>
        ''' uf and ufCnh are separate elements at orders 15 and 16. Setting one never changes the
        ''' other.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property ufCnh() As String
            Get
                Return Me.ufCnhField
            End Get
            Set
                Me.ufCnhField = value
                Me.RaisePropertyChanged("ufCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. Every setter in the class raises it after storing the
        ''' new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter. The name passed in must match the property name exactly, or
        ''' listeners that filter by name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. The event fires even when the
            ' new value equals the old one.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for consultaEmailCredenciadoKGID200. Its single child carries the reply as
    ''' a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class consultaEmailCredenciadoKGID200Response
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
    ''' Request wrapper for consultaEmailCredenciadoKGID200. Its only content is the arg0 element,
    ''' which holds an emailPesqED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class consultaEmailCredenciadoKGID200
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here means the request is written with no arg0 element.
        ''' </summary>
        Private arg0Field As emailPesqED
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As emailPesqED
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
    ''' Has no data members, so it holds only the empty reply element for enviarEmail.
    ''' RaisePropertyChanged exists but no member of this class calls it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class enviarEmailResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for enviarEmail. It carries one emailED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class enviarEmail
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As emailED
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As emailED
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
    ''' Like enviarEmailResponse, it carries no data. A reply holds only the empty wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class enviarEmailPorTipoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes the same emailPesqED argument type as consultaEmailCredenciadoKGID200, but its reply
    ''' (enviarEmailPorTipoResponse) has no return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class enviarEmailPorTipo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As emailPesqED
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As emailPesqED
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
    ''' Reply wrapper whose return value is an emailED. It is the only response shown here that
    ''' hands back an email object rather than a string or nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class adicionaAnexosEmailResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As emailED
        
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As emailED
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
    ''' One file attachment: its raw bytes, its MIME type and the file name it is sent under.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.servico.example/")>  _
    Public Class emailAnexosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The array reference is stored as given, so changing its contents afterwards does not
        ''' raise PropertyChanged.
        ''' </summary>
        Private arrayByteField() As Byte
        
        Private mimeTypeField As String
        
        Private nomeArquivoField As String
        
        ''' <summary>
        ''' DataType base64Binary writes the bytes as Base64 text, at four characters per three
        ''' bytes: a 3-byte file becomes 4 characters, a 4-byte file becomes 8 with padding. A
        ''' Nothing array leaves the element out.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=0)>  _
        Public Property arrayByte() As Byte()
            Get
                Return Me.arrayByteField
            End Get
            Set
                Me.arrayByteField = value
                Me.RaisePropertyChanged("arrayByte")
            End Set
        End Property
        
        ''' <summary>
        ''' A free string that the serializer does not check against the content of arrayByte.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property mimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                Me.mimeTypeField = value
                Me.RaisePropertyChanged("mimeType")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as plain element text at order 2, after the bytes and the MIME type.
        ''' </summary>
        <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
