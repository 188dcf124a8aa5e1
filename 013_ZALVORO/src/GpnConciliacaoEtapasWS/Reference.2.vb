' Client side of a SOAP service with five remote operations, altera, consultaSimples, lista,
' exclui and inclui, each taking a conciliacaoEtapasED record. Callers use
' GpnConciliacaoEtapasRNImplClient, whose public methods pack their arguments into a wrapped
' message-contract class (altera1, lista1, inclui1 and so on), send it through the ClientBase
' channel, and unwrap the reply's return element, or the return array for lista. The lista,
' consultaSimples, altera and matching response classes are XML-serializable shapes of the same
' requests and replies that raise PropertyChanged on every property set; the client methods do not
' use them.
Option Strict On
Option Explicit On

Imports System

Namespace GpnConciliacaoEtapasWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/")>  _
    Partial Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record sent as the first request element; private, so it changes only through
        ''' the arg0 setter, which keeps every change announced.
        ''' </summary>
        Private arg0Field As conciliacaoEtapasED
        
        ''' <summary>
        ''' Holds the list options sent as the second request element, after arg0.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order 0 puts arg0 before arg1 (Order 1) in the XML; Unqualified means the child element
        ''' is written without the service namespace, which only the enclosing type carries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As conciliacaoEtapasED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads arg0 already
                ' sees the new value; the event fires even when the same value is set again.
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
                ' Same store-then-notify order as arg0, under the name "arg1".
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event also gives the class a hidden PropertyChangedEvent delegate field,
        ''' which RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot turn the call into a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing is raised, so setting
            ' properties never requires a listener.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record the service sent back for consultaSimples.
        ''' </summary>
        Private returnField As conciliacaoEtapasED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As conciliacaoEtapasED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name is passed without brackets; in VB the brackets only escape the keyword,
                ' so bindings see the property as "return".
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single record sent as the consultaSimples request element.
        ''' </summary>
        Private arg0Field As conciliacaoEtapasED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As conciliacaoEtapasED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notification name matches the property name exactly; a mismatch would leave
                ' bound listeners unaware of the change.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/")>  _
    Partial Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record the service sent back for altera.
        ''' </summary>
        Private returnField As conciliacaoEtapasED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As conciliacaoEtapasED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Same notify-after-store pattern as the other reply classes.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/")>  _
    Partial Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single record sent as the altera request element.
        ''' </summary>
        Private arg0Field As conciliacaoEtapasED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As conciliacaoEtapasED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the field is written, like every setter in these classes.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class altera1
        
        ''' <summary>
        ''' Because the class is wrapped (IsWrapped true), arg0 is written inside an element named
        ''' "altera" in the service namespace, and the element itself is unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As conciliacaoEtapasED
        
        ''' <summary>
        ''' A parameterless constructor lets the serializer create the message before filling its
        ''' members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the request in one step; the client methods instead use the empty
        ''' constructor and set arg0 afterwards.
        ''' </summary>
        Public Sub New(ByVal arg0 As conciliacaoEtapasED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSimples1
        
        ''' <summary>
        ''' Body of the consultaSimples request, written inside a "consultaSimples" wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As conciliacaoEtapasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As conciliacaoEtapasED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Body of the consultaSimples reply, read from inside a "consultaSimplesResponse" wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As conciliacaoEtapasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keyword-named parameter and field are told apart by Me, so the field gets the argument.
        ''' </summary>
        Public Sub New(ByVal [return] As conciliacaoEtapasED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class lista1
        
        ''' <summary>
        ''' First body member of the lista request; Order 0 places it before arg1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As conciliacaoEtapasED
        
        ''' <summary>
        ''' Second body member; reordering the Order values would change the element order on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both body members; either may be Nothing, and nothing here checks them.
        ''' </summary>
        Public Sub New(ByVal arg0 As conciliacaoEtapasED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaResponse
        
        ''' <summary>
        ''' XmlElementAttribute("return") on an array writes each record as a repeated sibling
        ''' "return" element with no enclosing array element, e.g. three records give three return
        ''' elements in listaResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As conciliacaoEtapasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array itself, so later changes to that array are seen through this
        ''' message.
        ''' </summary>
        Public Sub New(ByVal [return]() As conciliacaoEtapasED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class exclui1
        
        ''' <summary>
        ''' Body of the exclui request, inside an "exclui" wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As conciliacaoEtapasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As conciliacaoEtapasED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class excluiResponse1
        
        ''' <summary>
        ''' This reply has no body members, only the "excluiResponse" wrapper, which is why exclui
        ''' returns no value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class inclui1
        
        ''' <summary>
        ''' Body of the inclui request, inside an "inclui" wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As conciliacaoEtapasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As conciliacaoEtapasED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiResponse1
        
        ''' <summary>
        ''' Body of the inclui reply, read from inside an "incluiResponse" wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As conciliacaoEtapasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the reply's return member from the argument.
        ''' </summary>
        Public Sub New(ByVal [return] As conciliacaoEtapasED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class GpnConciliacaoEtapasRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnConciliacaoEtapasRNImpl)
        Implements GpnConciliacaoEtapasRNImpl
        
        ''' <summary>
        ''' ClientBase's default constructor takes the one endpoint configured for this contract in
        ''' the application configuration and fails if there is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from the application configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's configuration but sends to the given address string instead of
        ''' the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, with the address already built as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: binding and address come entirely from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnConciliacaoEtapasWS_GpnConciliacaoEtapasRNImpl_altera(ByVal request As altera1) As alteraResponse1 Implements GpnConciliacaoEtapasRNImpl.altera
            ' Explicit interface member with its own name; calls go through the ClientBase
            ' channel, so communication errors and service faults reach the caller as exceptions.
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Example: altera(x) builds altera1 with arg0 = x, sends it, and returns the record in the
        ''' alteraResponse1 reply.
        ''' </summary>
        Public Function altera(ByVal arg0 As conciliacaoEtapasED) As conciliacaoEtapasED
            Dim inValue As altera1 = New altera1()
            inValue.arg0 = arg0
            ' The cast is needed because the interface's altera is implemented under a different,
            ' non-public name; calling Me.altera here would call this method again.
            Dim retVal As alteraResponse1 = CType(Me,GpnConciliacaoEtapasRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnConciliacaoEtapasWS_GpnConciliacaoEtapasRNImpl_consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1 Implements GpnConciliacaoEtapasRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, send and unwrap steps as altera, for the consultaSimples operation.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As conciliacaoEtapasED) As conciliacaoEtapasED
            Dim inValue As consultaSimples1 = New consultaSimples1()
            inValue.arg0 = arg0
            ' Goes through the interface for the same reason as in altera.
            Dim retVal As consultaSimplesResponse1 = CType(Me,GpnConciliacaoEtapasRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As lista1) As listaResponse Implements GpnConciliacaoEtapasRNImpl.lista
            ' Unlike the other operations this one is public and keeps the name lista; it is told
            ' apart from the convenience overload by its single lista1 parameter.
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole array unwrapped from listaResponse rather than a single record.
        ''' </summary>
        Public Function lista(ByVal arg0 As conciliacaoEtapasED, ByVal arg1 As propriedadesLista) As conciliacaoEtapasED()
            Dim inValue As lista1 = New lista1()
            inValue.arg0 = arg0
            ' Both inputs travel in one wrapped message, arg0 first and arg1 second.
            inValue.arg1 = arg1
            ' Casting to the interface makes the call bind to the lista1 overload, which sends
            ' over the channel.
            Dim retVal As listaResponse = CType(Me,GpnConciliacaoEtapasRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnConciliacaoEtapasWS_GpnConciliacaoEtapasRNImpl_exclui(ByVal request As exclui1) As excluiResponse1 Implements GpnConciliacaoEtapasRNImpl.exclui
            ' Returns the empty excluiResponse1 reply from the channel.
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' A Sub because the exclui reply carries no body members to return.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As conciliacaoEtapasED)
            Dim inValue As exclui1 = New exclui1()
            inValue.arg0 = arg0
            ' The reply is not read; the call matters for the round trip and for any exception it
            ' raises.
            Dim retVal As excluiResponse1 = CType(Me,GpnConciliacaoEtapasRNImpl).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnConciliacaoEtapasWS_GpnConciliacaoEtapasRNImpl_inclui(ByVal request As inclui1) As incluiResponse1 Implements GpnConciliacaoEtapasRNImpl.inclui
            ' Sends inclui1 through the channel and returns the wrapped reply.
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps the record in inclui1 and returns the record from the incluiResponse1 reply.
        ''' </summary>
        Public Function inclui(ByVal arg0 As conciliacaoEtapasED) As conciliacaoEtapasED
            Dim inValue As inclui1 = New inclui1()
            inValue.arg0 = arg0
            ' Goes through the interface for the same reason as in altera.
            Dim retVal As incluiResponse1 = CType(Me,GpnConciliacaoEtapasRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
