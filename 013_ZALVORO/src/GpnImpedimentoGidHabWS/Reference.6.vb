' Defines the client side of a SOAP service whose operations are init,
' verificaImpedimentoCassacao, confirmacaoImpedimento, inclui, libera, incluiLista and
' liberaLista, carried over System.ServiceModel with XmlSerializer-shaped messages. Each operation
' has a wrapped request class and a wrapped response class; the request body holds arg0 and the
' response body holds [return], placed as direct children of a wrapper element named after the
' operation. GpnImpedimentoGidHabRNImplClient gives each operation two entry points. A hidden
' interface member takes the request message and passes it to the channel. A plain method builds
' that request from a bare argument, calls back through the interface, and unwraps [return].
' verificaImpedimentoCassacao, init and initResponse are serializable XML types that report
' property changes through INotifyPropertyChanged.
Namespace GpnImpedimentoGidHabWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class verificaImpedimentoCassacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until a caller assigns it, and XmlSerializer
        ''' writes no arg0 element for a Nothing reference here, because the attribute does not set
        ''' IsNullable.
        ''' </summary>
        Private arg0Field As impedimentoGidHabED
        
        ''' <summary>
        ''' Unqualified form writes the element as a bare arg0 with no namespace prefix, and Order 0
        ''' puts it first in the sequence. The service expects this exact shape, so changing either
        ''' setting changes the XML on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As impedimentoGidHabED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads arg0
                ' already sees the new value.
                Me.arg0Field = value
                ' There is no comparison with the old value, so assigning the same instance again
                ' still raises PropertyChanged.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent in Visual Basic does nothing, so setters work the same
        ''' whether or not anything listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event with the given name as supplied. The name passed in must match the
        ''' property name exactly, or bound listeners will not recognise which property changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class initResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' initResponse has no properties, so it serializes to an empty element. No code in this
        ''' class calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class init
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' init is also memberless, matching an operation that takes no input.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaImpedimentoCassacao", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaImpedimentoCassacao1
        
        ''' <summary>
        ''' The body member sits inside a wrapper element named verificaImpedimentoCassacao, the
        ''' same name as the XML type above. The trailing 1 on the class name only keeps the two
        ''' classes apart in code and does not change the element name. The arg0 element is
        ''' unqualified, like the one in the XML type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As impedimentoGidHabED
        
        ''' <summary>
        ''' A parameterless constructor lets the message layer create an empty instance before it
        ''' fills the fields while reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given, without checking it, so a Nothing argument produces a
        ''' request with no arg0 element.
        ''' </summary>
        Public Sub New(ByVal arg0 As impedimentoGidHabED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaImpedimentoCassacaoResponse", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaImpedimentoCassacaoResponse1
        
        ''' <summary>
        ''' Carries the operation's Boolean outcome in an unqualified return element inside the
        ''' verificaImpedimentoCassacaoResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The square brackets escape the reserved word Return, so the field and parameter can be
        ''' named return to match the XML element.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmacaoImpedimento", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class confirmacaoImpedimento1
        
        ''' <summary>
        ''' This request has the same shape as verificaImpedimentoCassacao1, a single unqualified
        ''' arg0. Only the wrapper name confirmacaoImpedimento sets it apart on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As impedimentoGidHabED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmacaoImpedimentoResponse", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class confirmacaoImpedimentoResponse1
        
        ''' <summary>
        ''' This response declares no body members, so its wrapper element carries no data and the
        ''' matching client method has nothing to return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="liberaLista", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class liberaLista
        
        ''' <summary>
        ''' The XmlElement name on an array field writes each item as a repeated sibling element,
        ''' not inside a surrounding array element. For example, three items produce three
        ''' consecutive arg0 elements directly under the liberaLista wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as is, so later changes to that array before the call
        ''' is sent appear in the request.
        ''' </summary>
        Public Sub New(ByVal arg0() As impedimentoGidHabED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="liberaListaResponse", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class liberaListaResponse
        
        ''' <summary>
        ''' The returned items come back as repeated return elements, gathered into this array in
        ''' document order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As impedimentoGidHabED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiLista", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiLista
        
        ''' <summary>
        ''' Same repeated-element layout as liberaLista, under the incluiLista wrapper. One arg0
        ''' element is written per array item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As impedimentoGidHabED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiListaResponse", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiListaResponse
        
        ''' <summary>
        ''' Holds the repeated return elements of the incluiListaResponse wrapper as an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As impedimentoGidHabED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class inclui1
        
        ''' <summary>
        ''' This single-item request uses the inclui wrapper. The 1 suffix on the class name does
        ''' not appear in the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As impedimentoGidHabED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiResponse1
        
        ''' <summary>
        ''' The response carries one object of the same type as the request, read from an
        ''' unqualified return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As impedimentoGidHabED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="libera", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class libera1
        
        ''' <summary>
        ''' This single-item request uses the libera wrapper, with the same body layout as inclui1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As impedimentoGidHabED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="liberaResponse", WrapperNamespace:="http://impedimentogidhab.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class liberaResponse1
        
        ''' <summary>
        ''' Holds the single object returned under the liberaResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://impedimentogidhab.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As impedimentoGidHabED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As impedimentoGidHabED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class GpnImpedimentoGidHabRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl)
        Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl
        
        ''' <summary>
        ''' ClientBase looks up the endpoint for this contract in the application configuration.
        ''' This constructor fails when the configuration has no such endpoint or has more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one endpoint by its configuration name, for when the configuration holds several
        ''' endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration entry and overrides only
        ''' the address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but takes an EndpointAddress object, which can carry
        ''' identity and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without any configuration file, so the caller must supply both the
        ''' binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends init with no arguments through the channel. ClientBase creates and opens the
        ''' channel on its first use, so any call can be the first.
        ''' </summary>
        Public Sub init() Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl.init
            MyBase.Channel.init
        End Sub
        
        ''' <summary>
        ''' This member satisfies the interface operation and sends the wrapped request as given.
        ''' The Advanced setting hides it from IntelliSense so callers tend to use the plain method
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnImpedimentoGidHabWS_GpnImpedimentoGidHabRNImpl_verificaImpedimentoCassacao(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao1) As ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse1 Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl.verificaImpedimentoCassacao
            Return MyBase.Channel.verificaImpedimentoCassacao(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a request, calls the operation, and returns only the Boolean. For example,
        ''' an argument x becomes a request whose arg0 is x, the call goes through the channel, and
        ''' a response with return set to True yields True.
        ''' </summary>
        Public Function verificaImpedimentoCassacao(ByVal arg0 As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED) As Boolean
            Dim inValue As ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao1 = New ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao1()
            inValue.arg0 = arg0
            ' Casting Me to the interface is needed because the interface operation is implemented
            ' by the differently named member above. A direct call to verificaImpedimentoCassacao
            ' would reach this method again instead.
            Dim retVal As ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse1 = CType(Me,ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl).verificaImpedimentoCassacao(inValue)
            ' If the response lacks the return element, the field keeps its default of False, and
            ' that is what the caller receives.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes the confirmacaoImpedimento request message straight to the channel and returns
        ''' its empty response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnImpedimentoGidHabWS_GpnImpedimentoGidHabRNImpl_confirmacaoImpedimento(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento1) As ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse1 Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl.confirmacaoImpedimento
            Return MyBase.Channel.confirmacaoImpedimento(request)
        End Function
        
        ''' <summary>
        ''' The response is assigned but never read, since it has no members. The caller learns the
        ''' outcome only from whether the call returns normally or throws from the channel.
        ''' </summary>
        Public Sub confirmacaoImpedimento(ByVal arg0 As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED)
            Dim inValue As ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento1 = New ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse1 = CType(Me,ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl).confirmacaoImpedimento(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the liberaLista request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnImpedimentoGidHabWS_GpnImpedimentoGidHabRNImpl_liberaLista(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.liberaLista) As ZALVORO.GpnImpedimentoGidHabWS.liberaListaResponse Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl.liberaLista
            Return MyBase.Channel.liberaLista(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in one request and returns the array read from the response. That
        ''' array can be Nothing, so callers should check it before looping over it.
        ''' </summary>
        Public Function liberaLista(ByVal arg0() As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED) As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED()
            Dim inValue As ZALVORO.GpnImpedimentoGidHabWS.liberaLista = New ZALVORO.GpnImpedimentoGidHabWS.liberaLista()
            inValue.arg0 = arg0
            ' Calls through the interface for the same reason as in verificaImpedimentoCassacao:
            ' that route reaches the member that talks to the channel.
            Dim retVal As ZALVORO.GpnImpedimentoGidHabWS.liberaListaResponse = CType(Me,ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl).liberaLista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes the incluiLista request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnImpedimentoGidHabWS_GpnImpedimentoGidHabRNImpl_incluiLista(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.incluiLista) As ZALVORO.GpnImpedimentoGidHabWS.incluiListaResponse Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl.incluiLista
            Return MyBase.Channel.incluiLista(request)
        End Function
        
        ''' <summary>
        ''' Works like liberaLista: it wraps the array, calls through the interface, and returns the
        ''' unwrapped return array, which can be Nothing.
        ''' </summary>
        Public Function incluiLista(ByVal arg0() As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED) As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED()
            Dim inValue As ZALVORO.GpnImpedimentoGidHabWS.incluiLista = New ZALVORO.GpnImpedimentoGidHabWS.incluiLista()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnImpedimentoGidHabWS.incluiListaResponse = CType(Me,ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl).incluiLista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes the inclui1 request message to the channel and returns the incluiResponse1
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnImpedimentoGidHabWS_GpnImpedimentoGidHabRNImpl_inclui(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.inclui1) As ZALVORO.GpnImpedimentoGidHabWS.incluiResponse1 Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends one object and returns the object the service sends back. This is a separate
        ''' instance read from the response, not the argument that was passed in.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED) As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED
            Dim inValue As ZALVORO.GpnImpedimentoGidHabWS.inclui1 = New ZALVORO.GpnImpedimentoGidHabWS.inclui1()
            inValue.arg0 = arg0
            ' The call goes through the interface cast so that it reaches the member that forwards
            ' to the channel.
            Dim retVal As ZALVORO.GpnImpedimentoGidHabWS.incluiResponse1 = CType(Me,ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Passes the libera1 request message to the channel and returns the liberaResponse1
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnImpedimentoGidHabWS_GpnImpedimentoGidHabRNImpl_libera(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.libera1) As ZALVORO.GpnImpedimentoGidHabWS.liberaResponse1 Implements ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl.libera
            Return MyBase.Channel.libera(request)
        End Function
        
        ''' <summary>
        ''' Mirrors inclui for the libera operation: it wraps arg0, calls through the interface, and
        ''' returns the single object read from the response.
        ''' </summary>
        Public Function libera(ByVal arg0 As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED) As ZALVORO.GpnImpedimentoGidHabWS.impedimentoGidHabED
            Dim inValue As ZALVORO.GpnImpedimentoGidHabWS.libera1 = New ZALVORO.GpnImpedimentoGidHabWS.libera1()
            inValue.arg0 = arg0
            ' Any communication or service error surfaces here as an exception from the channel
            ' call, before the return line runs.
            Dim retVal As ZALVORO.GpnImpedimentoGidHabWS.liberaResponse1 = CType(Me,ZALVORO.GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl).libera(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
