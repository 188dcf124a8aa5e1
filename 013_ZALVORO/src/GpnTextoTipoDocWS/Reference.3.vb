' Client side of an XML web service called through WCF, with the operations lista,
' listaPorTextoETipoDoc, consultaSimples and altera. A caller uses one of
' GpnTextoTipoDocRNImplClient's short overloads. That overload packs its arguments into a wrapped
' message-contract class (lista1, listaPorTextoETipoDoc1, consultaSimples1 or altera1) and sends
' it through the ClientBase channel. It then hands back the `[return]` member of the matching
' response class. propriedadesLista and its ordem items are parameter objects nested inside the
' two list requests. Option Strict Off allows implicit narrowing conversions and late binding
' anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnTextoTipoDocWS
    
    ''' <summary>
    ''' XML-serializable object holding the same arg0/arg1 pair that the lista request carries: a
    ''' textoTipoDocED and a propriedadesLista. Its elements go into the service's XML namespace,
    ''' and each setter notifies listeners through INotifyPropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As textoTipoDocED
        
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order fixes this element's position in the XML sequence: arg0 is written before arg1.
        ''' Swapping the Order values changes the element order the service receives. Unqualified
        ''' means the child element carries no namespace prefix, even though the type itself belongs
        ''' to the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As textoTipoDocED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one. Assigning the same object twice fires two notifications.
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
        
        ''' <summary>
        ''' Shared by every setter in this class: it turns a property name into a PropertyChanged
        ''' event for any attached listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so that the Nothing check and the
            ' invocation use the same delegate even if a handler is removed between them. With no
            ' handlers attached, the local is Nothing and nothing is raised.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Options object passed as arg1 of both list operations: a sequence of ordem entries followed
    ''' by the two integers primeiro and quantidade, written in that element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the ordem entries in the order they will be written. Nothing or an empty array
        ''' produces no ordenacao elements at all.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' Because XmlElement is placed on an array, each ordem is written as a repeated sibling
        ''' &lt;ordenacao&gt; element with no wrapper element around the list. IsNullable True means
        ''' a Nothing entry inside the array is written as an element marked xsi:nil instead of
        ''' being dropped. Example: an array of {a, Nothing} yields two ordenacao elements, the
        ''' second of them nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer has no companion Specified flag, so the element is written on every call. A
        ''' value left unassigned is sent as 0, not omitted.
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
                ' Like primeiro, this value is sent even when it is 0, so the service cannot tell
                ' an unset value from an explicit zero.
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of propriedadesLista.ordenacao: a Boolean flag followed by a property name,
    ''' serialized in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
        ''' <summary>
        ''' A Boolean with no Specified flag is always written, so an ordem built without setting
        ''' crescente sends False.
        ''' </summary>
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
        
        ''' <summary>
        ''' When propriedade is Nothing, the serializer omits the element entirely; this member is
        ''' not marked nillable.
        ''' </summary>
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as lista, except that arg0 is a textoED. It mirrors the arguments of the
    ''' listaPorTextoETipoDoc operation as a change-notifying XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class listaPorTextoETipoDoc
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As textoED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As textoED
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaPorTextoETipoDoc. IsWrapped places arg0 and arg1 inside a single
    ''' body element named listaPorTextoETipoDoc in the service namespace. The class name ends in 1
    ''' so that it does not clash with the data class listaPorTextoETipoDoc above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTextoETipoDoc", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorTextoETipoDoc1
        
        ''' <summary>
        ''' Public fields rather than properties. The message contract binds body parts to these
        ''' fields directly, and Order 0 and 1 set their order inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Leaves arg0 and arg1 as Nothing until they are assigned. The client overload uses this
        ''' constructor and then sets both fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As textoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for listaPorTextoETipoDoc, wrapped in a body element named
    ''' listaPorTextoETipoDocResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTextoETipoDocResponse", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorTextoETipoDocResponse
        
        ''' <summary>
        ''' Declared as an array with the element name return. Each textoTipoDocED therefore arrives
        ''' as its own repeated &lt;return&gt; element directly under the wrapper, and they are
        ''' collected into this array in document order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As textoTipoDocED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As textoTipoDocED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for lista. It has the same layout as listaPorTextoETipoDoc1, but arg0 is a
    ''' textoTipoDocED and the wrapper element is named lista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoTipoDocED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As textoTipoDocED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for lista. It carries its results as repeated return elements, read into
    ''' the `[return]` array just as listaPorTextoETipoDocResponse does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As textoTipoDocED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As textoTipoDocED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaSimples, with a single textoTipoDocED body member inside the
    ''' consultaSimples wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoTipoDocED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As textoTipoDocED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for consultaSimples. Unlike the list responses, `[return]` here is a single
    ''' textoTipoDocED, not an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoTipoDocED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As textoTipoDocED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for altera, carrying one textoTipoDocED inside the altera wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoTipoDocED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As textoTipoDocED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for altera with no body members. The reply consists only of the empty
    ''' alteraResponse wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://textotipodoc.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the service. ClientBase supplies the channel, and this class implements each
    ''' interface operation by forwarding to that channel. For each operation there is a pair of
    ''' methods: one that takes and returns message-contract objects, and a short overload that
    ''' builds the request from plain arguments and unwraps the response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnTextoTipoDocRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl)
        Implements GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl
        
        ''' <summary>
        ''' Reads the binding and address from the application's configuration, using the default
        ''' client endpoint configured for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration instead of the default one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding of the named configuration endpoint, but replaces its address with the
        ''' given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready-built EndpointAddress.
        ''' </summary>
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
        ''' EditorBrowsable Advanced hides this message-level form from IntelliSense in most editor
        ''' settings, steering callers toward the plain-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaPorTextoETipoDoc(ByVal request As GpnTextoTipoDocWS.listaPorTextoETipoDoc1) As GpnTextoTipoDocWS.listaPorTextoETipoDocResponse Implements GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl.listaPorTextoETipoDoc
            ' MyBase.Channel is the proxy channel ClientBase provides for the contract. This call
            ' sends the request and blocks until the response arrives. Nothing is caught here, so
            ' communication errors and service faults reach the caller as exceptions.
            Return MyBase.Channel.listaPorTextoETipoDoc(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 and arg1 in a listaPorTextoETipoDoc1, sends it, and returns the array taken
        ''' from the response.
        ''' </summary>
        Public Function listaPorTextoETipoDoc(ByVal arg0 As GpnTextoTipoDocWS.textoED, ByVal arg1 As GpnTextoTipoDocWS.propriedadesLista) As GpnTextoTipoDocWS.textoTipoDocED()
            Dim inValue As GpnTextoTipoDocWS.listaPorTextoETipoDoc1 = New GpnTextoTipoDocWS.listaPorTextoETipoDoc1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Casting Me to the interface routes the call to the Implements method above, not back
            ' into this overload, so the message version is the one that actually reaches the
            ' channel.
            Dim retVal As GpnTextoTipoDocWS.listaPorTextoETipoDocResponse = CType(Me,GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl).listaPorTextoETipoDoc(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As GpnTextoTipoDocWS.lista1) As GpnTextoTipoDocWS.listaResponse Implements GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as listaPorTextoETipoDoc. A textoTipoDocED and a propriedadesLista become a
        ''' lista1, and the listaResponse's `[return]` array is handed back.
        ''' </summary>
        Public Function lista(ByVal arg0 As GpnTextoTipoDocWS.textoTipoDocED, ByVal arg1 As GpnTextoTipoDocWS.propriedadesLista) As GpnTextoTipoDocWS.textoTipoDocED()
            Dim inValue As GpnTextoTipoDocWS.lista1 = New GpnTextoTipoDocWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As GpnTextoTipoDocWS.listaResponse = CType(Me,GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The interface member consultaSimples is implemented under this prefixed name. That
        ''' leaves the short name consultaSimples to the single-argument overload below, and the
        ''' interface cast in that overload still reaches this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoTipoDocWS_GpnTextoTipoDocRNImpl_consultaSimples(ByVal request As GpnTextoTipoDocWS.consultaSimples1) As GpnTextoTipoDocWS.consultaSimplesResponse1 Implements GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Builds a consultaSimples1 around arg0 and returns the single textoTipoDocED carried in
        ''' the response.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As GpnTextoTipoDocWS.textoTipoDocED) As GpnTextoTipoDocWS.textoTipoDocED
            Dim inValue As GpnTextoTipoDocWS.consultaSimples1 = New GpnTextoTipoDocWS.consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As GpnTextoTipoDocWS.consultaSimplesResponse1 = CType(Me,GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Implements the interface member altera under a prefixed name, so that the short name
        ''' altera belongs to the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoTipoDocWS_GpnTextoTipoDocRNImpl_altera(ByVal request As GpnTextoTipoDocWS.altera1) As GpnTextoTipoDocWS.alteraResponse1 Implements GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 wrapped in an altera1. The response has no members, so nothing is returned.
        ''' The call still waits for the reply, and any fault raised by the service surfaces here as
        ''' an exception.
        ''' </summary>
        Public Sub altera(ByVal arg0 As GpnTextoTipoDocWS.textoTipoDocED)
            Dim inValue As GpnTextoTipoDocWS.altera1 = New GpnTextoTipoDocWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As GpnTextoTipoDocWS.alteraResponse1 = CType(Me,GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl).altera(inValue)
        End Sub
    End Class
End Namespace
