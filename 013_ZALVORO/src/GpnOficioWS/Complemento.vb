Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnOficioWS
    
    ''' <summary>
    ''' Known type of the adicionaAnexosEmail request: arg0, arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class adicionaAnexosEmail
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until the property is set, and XmlSerializer
        ''' then writes no arg0 element, because the attribute does not ask for nillable output.
        ''' </summary>
        Private arg0Field As emailED

        ''' <summary>
        ''' Once one member has an Order, XmlSerializer requires an Order on every serialized
        ''' member. Here arg0 (0) is written before arg1 (1), and swapping the numbers swaps the
        ''' children in the XML. Unqualified form writes the element name with no namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As emailED
            Get
                ' Returns whatever the setter last stored, or Nothing before the first assignment.
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored first and the event is raised second, so a handler that
                ' reads arg0 during the event already sees the new value.
                Me.arg0Field = value
                ' The event fires on every assignment, even when the same object is assigned
                ' again, because there is no equality check.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Backing store for arg1. Like arg0, it is Nothing until set and is then left out of the
        ''' XML.
        ''' </summary>
        Private arg1Field As pdfED

        ''' <summary>
        ''' Order 1 writes arg1 right after arg0 inside the adicionaAnexosEmail element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=1)>  _
        Public Property arg1() As pdfED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' The name passed is "arg1", so a listener that filters by property name can tell
                ' this change from one to arg0.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attach here. When no handler is attached, RaiseEvent does nothing, so the
        ''' setters still work.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a subclass can raise the event for its own properties. Handlers run
        ''' synchronously on the thread that set the property, before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call builds a new PropertyChangedEventArgs carrying the name. Passing Me as
            ' sender lets one handler serve several instances.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for adicionaAnexosEmail. The values travel as arg0, arg1 inside a
    ''' adicionaAnexosEmail wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionaAnexosEmail", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionaAnexosEmail1
        
        ''' <summary>
        ''' Order 0 puts arg0 first in the adicionaAnexosEmail wrapper, the same layout as the
        ''' adicionaAnexosEmail class above. These are public fields, so assigning them raises no
        ''' events.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As emailED
        
        ''' <summary>
        ''' Order 1 sends arg1 after arg0 in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As pdfED
        
        ''' <summary>
        ''' Leaves both fields Nothing, to be assigned one by one afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the arguments to the fields in parameter order: the emailED goes to arg0 and the
        ''' pdfED to arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As emailED, ByVal arg1 As pdfED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the adicionaAnexosEmail reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class adicionaAnexosEmailResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for the result, Nothing until set.
        ''' </summary>
        Private returnField As emailED

        ''' <summary>
        ''' The brackets escape the keyword Return, so the property, and the element it produces,
        ''' can be named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As emailED
            Get
                Return Me.returnField
            End Get
            Set
                ' As with arg0 above, the value is stored before notifying, and it is stored again
                ' even if unchanged.
                Me.returnField = value
                ' The event carries "return" without brackets, the name reflection reports for
                ' this property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Required by the Implements clause on the class. Raising it with no handler attached does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers get this instance as sender and "return" as the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of adicionaAnexosEmail. The result arrives in a return element inside
    ''' adicionaAnexosEmailResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionaAnexosEmailResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionaAnexosEmailResponse1
        
        ''' <summary>
        ''' The escaped name [return] gives the child element the name return. The
        ''' adicionaAnexosEmail reply hands back an emailED, the same type sent as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As emailED
        
        ''' <summary>
        ''' [return] stays Nothing until a value is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the single body member, so a reply can be built in one expression.
        ''' </summary>
        Public Sub New(ByVal [return] As emailED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for altera. The values travel as arg0 inside a altera wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        ''' <summary>
        ''' altera sends a single oficioED. Its reply, alteraResponse1 below, carries a pdfED rather
        ''' than an oficioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of altera. The result arrives in a return element inside alteraResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        ''' <summary>
        ''' The one body member of the altera reply holds a pdfED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given pdfED as the result.
        ''' </summary>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for cancela. The values travel as arg0 inside a cancela wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancela", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancela1
        
        ''' <summary>
        ''' cancela sends one oficioED. Unlike altera, its reply carries an oficioED back, so
        ''' callers read [return] as that type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of cancela. The result arrives in a return element inside cancelaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaResponse1
        
        ''' <summary>
        ''' The cancela reply holds an oficioED, not a pdfED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given oficioED as the result.
        ''' </summary>
        Public Sub New(ByVal [return] As oficioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaCategoriaCondutor. The values travel as arg0 inside a
    ''' consultaCategoriaCondutor wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCategoriaCondutor", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCategoriaCondutor1
        
        ''' <summary>
        ''' consultaCategoriaCondutor sends the whole oficioED, even though its reply is only a
        ''' String.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaCategoriaCondutor. The result arrives in a return element inside
    ''' consultaCategoriaCondutorResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCategoriaCondutorResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCategoriaCondutorResponse1
        
        ''' <summary>
        ''' A single string result. This class does no parsing or checking of it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as given.
        ''' </summary>
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaUltimoDestinatario. The values travel as arg0 inside a
    ''' consultaUltimoDestinatario wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaUltimoDestinatario", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaUltimoDestinatario1
        
        ''' <summary>
        ''' consultaUltimoDestinatario also takes a full oficioED as its only argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaUltimoDestinatario. The result arrives in a return element inside
    ''' consultaUltimoDestinatarioResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaUltimoDestinatarioResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaUltimoDestinatarioResponse1
        
        ''' <summary>
        ''' The reply is a single string, like the consultaCategoriaCondutor reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as given.
        ''' </summary>
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' One attachment: its raw bytes, a MIME type and a file name, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class emailAnexosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here leaves out the arrayByte element. The setter stores whatever array
        ''' reference it receives.
        ''' </summary>
        Private arrayByteField() As Byte
        
        ''' <summary>
        ''' Written second, between the bytes and the file name.
        ''' </summary>
        Private mimeTypeField As String
        
        ''' <summary>
        ''' Written last of the three elements.
        ''' </summary>
        Private nomeArquivoField As String
        
        ''' <summary>
        ''' The bytes travel as base64 text, which grows them by 4/3: 3 bytes become 4 characters,
        ''' and 300,000 bytes become 400,000. The setter keeps the caller's array itself. Editing
        ''' that array later changes what is sent and raises no PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=0)>  _
        Public Property arrayByte() As Byte()
            Get
                ' The getter returns the stored array itself, so writing into the returned array
                ' also changes what will be sent.
                Return Me.arrayByteField
            End Get
            Set
                Me.arrayByteField = value
                ' The event fires only when the property is assigned, not when elements of the
                ' array change.
                Me.RaisePropertyChanged("arrayByte")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a reference type, so Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Order 2 writes nomeArquivo last, after arrayByte (0) and mimeType (1). Renumbering
        ''' changes the element sequence a reader receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                ' The name passed must match the property name exactly for bound listeners to
                ' react.
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Required by INotifyPropertyChanged. All three setters raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs synchronously, before the setter that called it returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for enviaEmailOficio. The values travel as arg0, arg1 inside a enviaEmailOficio
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviaEmailOficio", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class enviaEmailOficio1
        
        ''' <summary>
        ''' enviaEmailOficio sends the oficioED first (Order 0) and the pdfED second (Order 1).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        ''' <summary>
        ''' The pdfED travels as the second child of the enviaEmailOficio wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the oficioED to arg0 and the pdfED to arg1, in that order.
        ''' </summary>
        Public Sub New(ByVal arg0 As oficioED, ByVal arg1 As pdfED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of enviaEmailOficio. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviaEmailOficioResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class enviaEmailOficioResponse1
        
        ''' <summary>
        ''' The reply has no body members, so a successful call gives back an object with nothing to
        ''' read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaCFC. The values travel as arg0 inside a listaCFC wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCFC", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCFC1
        
        ''' <summary>
        ''' listaCFC sends an oficioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaCFC. The result arrives in a return element inside listaCFCResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCFCResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCFCResponse
        
        ''' <summary>
        ''' The string array goes out as repeated return elements directly inside listaCFCResponse,
        ''' with no enclosing array element: three strings give three sibling return elements, in
        ''' array order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, so later edits to the caller's array show through
        ''' this field.
        ''' </summary>
        Public Sub New(ByVal [return]() As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaOficiosGeradosOuEnviadosPorCodProc. The values travel as arg0 inside a
    ''' listaOficiosGeradosOuEnviadosPorCodProc wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOficiosGeradosOuEnviadosPorCodProc", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaOficiosGeradosOuEnviadosPorCodProc1
        
        ''' <summary>
        ''' The request wraps a processoOficioED rather than an oficioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoOficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoOficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for prepara. The values travel as arg0 inside a prepara wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="prepara", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class prepara1
        
        ''' <summary>
        ''' prepara sends a single oficioED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of prepara. The result arrives in a return element inside preparaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="preparaResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class preparaResponse
        
        ''' <summary>
        ''' Like listaCFC, the reply is a list of strings written as sibling return elements, one
        ''' per entry, in array order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the preview request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class preview
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for the one value preview sends. It is Nothing until set and is then left
        ''' out of the XML.
        ''' </summary>
        Private arg0Field As oficioED

        ''' <summary>
        ''' With only one member, Order 0 just places arg0 as the single child of the preview
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As oficioED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The event fires on every assignment, after the field is updated.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for preview. The values travel as arg0 inside a preview wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="preview", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class preview1
        
        ''' <summary>
        ''' Same wire shape as the preview class above, but as a public field that raises no events.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the oficioED as the only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the preview reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class previewResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for the preview result, a pdfED, which is the same type altera returns.
        ''' </summary>
        Private returnField As pdfED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As pdfED
            Get
                ' Returns Nothing until a result has been assigned.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name "return" is sent without brackets, matching the reflected property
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
    ''' Reply of preview. The result arrives in a return element inside previewResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="previewResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class previewResponse1
        
        ''' <summary>
        ''' The preview reply carries one pdfED in its return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given pdfED as the result.
        ''' </summary>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the teste request: no values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class teste
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' teste declares no properties. The event still has to exist because the class implements
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the teste reply: it carries nothing back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class testeResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' testeResponse has no members, so it serializes as an element with no children.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends this instance and the given name to every attached handler, in the order they
            ' were attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
