' Describes the SOAP message bodies that a WCF client sends to and receives from a remote service,
' plus XmlSerializer data types for some of the same operations. Each request class lists the
' arguments that WCF writes, in their Order sequence, as child elements of a single wrapper
' element named after the operation. The matching response class holds the one value read back
' from the reply's wrapper. The later group exposes the same shapes as properties that raise
' PropertyChanged on every assignment. No class holds logic: callers fill fields or properties,
' pass the object to the channel and read the result.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace TelvaDor
    
    ''' <summary>
    ''' Request body for the lista operation. With IsWrapped true, both fields go inside one element
    ''' whose name and namespace come from WrapperName and WrapperNamespace. Those two values, not
    ''' the class name, tell the service which operation is called, so renaming the class is
    ''' harmless but changing either attribute value is not.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' Order 0 puts arg0 first inside the wrapper. Form Unqualified writes the child element
        ''' without a namespace, so the service matches it by its local name arg0 alone. Renaming
        ''' the field therefore changes the wire name.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public arg0 As profissionalPesqED
        
        ''' <summary>
        ''' Order 1 makes arg1 follow arg0 on the wire no matter how the attributes or fields are
        ''' arranged in source. Swapping the Order values reverses the element sequence, which the
        ''' service may not accept.
        ''' </summary>
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance and fill the
        ''' fields afterwards. Until then both fields are Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both arguments without any check, so Nothing is accepted for either.
        ''' </summary>
        Public Sub New(ByVal arg0 As profissionalPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for lista: the reply's listaResponse wrapper is unpacked and its return
    ''' elements are read into the array field.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' The field name needs brackets because return is a Visual Basic keyword, and the
        ''' XmlElement name gives the wire element the plain name return. Because XmlElement sits on
        ''' an array, each record arrives as a repeated return element with no surrounding list
        ''' element, so one reply can carry any number of records.
        ''' </summary>
        <XmlElementAttribute("return", Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        Public [return] As profissionalED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As profissionalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-argument layout as listaRequest, but the first argument has a different type and
    ''' the wrapper is named pesquisaProfissionalPorAtividade. The Request suffix keeps this class
    ''' apart from the pesquisaProfissionalPorAtividade data class further down, which describes the
    ''' same element.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="pesquisaProfissionalPorAtividade", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class pesquisaProfissionalPorAtividadeRequest
        
        ''' <summary>
        ''' Only the Order value fixes position, so arg0 still comes before arg1 here even though
        ''' these attributes are listed in the opposite order from the lista request.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProfissionalPesqED
        
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProfissionalPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to pesquisaProfissionalPorAtividade, shaped exactly like listaResponse: a flat run of
    ''' return elements read into one array.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="pesquisaProfissionalPorAtividadeResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class pesquisaProfissionalPorAtividadeResponse
        
        <XmlElementAttribute("return", Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        Public [return] As profissionalED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As profissionalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for contaListaProfis, which carries only the search argument and no second
    ''' list-settings argument, unlike lista and listaProfis3.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="contaListaProfis", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class contaListaProfisRequest
        
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public arg0 As profisPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As profisPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The 1 suffix keeps this class name distinct, while the wrapper element keeps the unsuffixed
    ''' name contaListaProfisResponse. Since the class name never reaches the wire, the suffix has
    ''' no effect on the message.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="contaListaProfisResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class contaListaProfisResponse1
        
        ''' <summary>
        ''' The return value is a Long. With no explicit element name, the field name return is
        ''' used. If the reply has no return element, nothing assigns the field and it stays at 0,
        ''' which callers cannot tell apart from a real 0.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaProfis, wrapping a single search argument at Order 0 inside the listaProfis
    ''' element.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="listaProfis", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class listaProfisRequest
        
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public arg0 As profisPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As profisPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends the listaProfis request with a second argument at Order 1. The distinct wrapper name
    ''' listaProfis3 is what routes it to a separate operation on the service.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="listaProfis3", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class listaProfis3Request
        
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        Public arg0 As profisPesqED
        
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As profisPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to listaProfis3, read as a flat sequence of return elements into an array, like
    ''' listaResponse.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="listaProfis3Response", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class listaProfis3Response
        
        <XmlElementAttribute("return", Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        Public [return] As profissionalED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As profissionalED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single record rather than an array. The 1 suffix avoids a clash with the
    ''' consultaProfisResponse class further down, which describes the same XML element name as a
    ''' plain XmlSerializer type.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="consultaProfisResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class consultaProfisResponse1
        
        ''' <summary>
        ''' If the reply has no return element, the field keeps its initial Nothing, so callers
        ''' should test it before use.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public [return] As profissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As profissionalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a whole record object as its only argument. The reply, in the next class, carries back
    ''' just a string.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="consultaNomeProfis", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class consultaNomeProfisRequest
        
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public arg0 As profissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As profissionalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="consultaNomeProfisResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class consultaNomeProfisResponse1
        
        ''' <summary>
        ''' A plain String result. With no explicit XmlElement name, the element takes the field
        ''' name return.
        ''' </summary>
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaProfisVinc, passing one search argument inside the consultaProfisVinc
    ''' wrapper.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="consultaProfisVinc", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class consultaProfisVincRequest
        
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        Public arg0 As profisPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As profisPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-record reply to consultaProfisVinc. The suffix separates it from the
    ''' consultaProfisVincResponse data class below, which has the same XML name.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="consultaProfisVincResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    <DebuggerStepThroughAttribute()>  _
    Public Class consultaProfisVincResponse1
        
        <MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>  _
        Public [return] As profissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As profissionalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' XmlSerializer counterpart of pesquisaProfissionalPorAtividadeRequest. It keeps the two
    ''' arguments in private fields behind properties so that each change raises PropertyChanged.
    ''' XmlType places its elements in the service namespace, and Serializable also allows runtime
    ''' serialization of the private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class pesquisaProfissionalPorAtividade
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Change this only through the arg0 property. Writing the field directly skips the
        ''' PropertyChanged notification that bound listeners rely on.
        ''' </summary>
        Private arg0Field As tipoProfissionalPesqED
        
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order 0 and 1 fix the element sequence. XmlSerializer rejects a type where only some
        ''' serialized members carry Order, so any new property here also needs an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoProfissionalPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is stored before the event fires, so a handler that reads arg0 sees
                ' the new value. The event fires even when the same value is assigned again.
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
        
        ''' <summary>
        ''' If no handler is attached, RaiseEvent does nothing, so the setters work without
        ''' subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its own property name here. The string must match the property name
        ''' exactly, or listeners watching that property will not react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Property-based form of the consultaProfis reply, holding one record under a return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaProfisResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As profissionalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As profissionalED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string has no brackets because it is the property and element name return,
                ' not Visual Basic syntax. Listeners compare against this exact text.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Data class for the consultaProfis request body, with a single record argument at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaProfis
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As profissionalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profissionalED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' As in the other setters, the value is stored before notification so handlers see
                ' the new state.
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
    ''' Property-based reply for consultaProfisVinc, the XmlSerializer counterpart of
    ''' consultaProfisVincResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaProfisVincResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As profissionalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As profissionalED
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
    ''' Data class for the consultaProfisVinc request body, holding the search argument in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaProfisVinc
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As profisPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profisPesqED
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
    ''' In this reply, return holds the same search type the request sends rather than a record
    ''' type, unlike the other responses in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaProfisVincResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for return. The setter raises PropertyChanged with the name "return" after
        ''' storing it.
        ''' </summary>
        Private returnField As profisPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As profisPesqED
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
    ''' Data class for the listaProfisVinc request body, holding one search argument at Order 0 and
    ''' notifying listeners when it is replaced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaProfisVinc
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As profisPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As profisPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is stored first and PropertyChanged is raised second, so handlers see
                ' the new value, and the event fires even if the value did not change.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
