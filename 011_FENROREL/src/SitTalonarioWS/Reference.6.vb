' Defines the shapes of the data sent to and received from a remote SOAP service, in two groups.
' The first group is classes that the XML serializer reads and writes as the service's named XML
' types. The second group is message contracts that wrap the same payloads for the service model
' layer. Each data class keeps at most one payload in a backing field and exposes it through a
' property whose setter stores the value and then raises PropertyChanged. Each message contract
' has a public body field, a parameterless constructor for the deserializer and a one-argument
' constructor for callers. Request and response contracts pair by wrapper name: a call sends one
' wrapped payload and reads back either a wrapped payload or an empty wrapper.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace SitTalonarioWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization, DebuggerStepThrough makes the debugger step over
    ''' these accessors, and XmlType places the type in the service's namespace. The same attribute
    ''' set repeats on every data class below, so a change to the namespace must be made on each of
    ''' them and on the matching message contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for autoED. It stays Nothing until the setter or the serializer assigns
        ''' it, and the XML serializer leaves a Nothing reference out of the output entirely.
        ''' </summary>
        Private autoEDField As autoED
        
        ''' <summary>
        ''' Unqualified form writes the child element with no namespace, even though the enclosing
        ''' type is namespaced. Order 0 fixes its position. Once any member declares Order, the
        ''' serializer requires Order on every serialized member, so a property added here needs an
        ''' Order of 1 or more.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property autoED() As autoED
            Get
                Return Me.autoEDField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads autoED
                ' already sees the new value. There is no equality check, so assigning the same
                ' object again still notifies, and deserialization also goes through this setter.
                Me.autoEDField = value
                ' The string must match the property name exactly, because listeners bound by name
                ' compare against it. Renaming the property without changing this literal silently
                ' breaks those bindings.
                Me.RaisePropertyChanged("autoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared in this class rather than inherited, so each instance keeps its own list of
        ''' subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can signal changes to its own properties through this same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so an object
            ' with no subscribers can be set freely. The sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for excluiAuto. It carries one autoPesqED rather than the autoED used by the
    ''' two consulta requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class excluiAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; a Nothing value makes the request element empty.
        ''' </summary>
        Private autoPesqEDField As autoPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property autoPesqED() As autoPesqED
            Get
                Return Me.autoPesqEDField
            End Get
            Set
                Me.autoPesqEDField = value
                ' Same order as in consultaSimplesAuto: the value is stored first, then
                ' PropertyChanged is raised with the name autoPesqED.
                Me.RaisePropertyChanged("autoPesqED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response with no payload. It serializes to an empty element, so a reply with no children
    ''' deserializes into an instance whose only member is the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class excluiAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        
        ''' <summary>
        ''' Kept even though no property exists to raise it, so every data class in this group
        ''' exposes the same notification interface.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body whose only child is autoED. It has the same structure as consultaSimplesAuto
    ''' but is bound to its own XML type name, so the two are not interchangeable on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesAutoPorAit
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for autoED, assigned only through the property setter.
        ''' </summary>
        Private autoEDField As autoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property autoED() As autoED
            Get
                Return Me.autoEDField
            End Get
            Set
                Me.autoEDField = value
                Me.RaisePropertyChanged("autoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to consultaSimplesAutoPorAit; the result comes back in an element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesAutoPorAitResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the returned autoED. It stays Nothing when the reply has no return element.
        ''' </summary>
        Private returnField As autoED
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword, so the property can be named return and
        ''' match the element name the serializer reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the plain name return, without brackets, because that is
                ' the property's name at run time.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying a loteAutoED. fechaLoteAuto and abreLoteAuto have the same shape and differ
    ''' only in their XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class fechaLoteAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; a Nothing value leaves the element out of the serialized
        ''' request.
        ''' </summary>
        Private loteAutoEDField As loteAutoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = value
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to fechaLoteAuto. Receiving it conveys only that the call returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class fechaLoteAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying a loteAutoED, with the same layout as fechaLoteAuto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class abreLoteAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private loteAutoEDField As loteAutoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = value
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to abreLoteAuto, laid out like the other empty responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class abreLoteAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to listaLoteAuto. Unlike abreLoteAutoResponse and fechaLoteAutoResponse, it returns
    ''' data: a loteAutoPesqED in the return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class listaLoteAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the returned loteAutoPesqED. The same type is sent in listaLoteAuto and returned
        ''' here.
        ''' </summary>
        Private returnField As loteAutoPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As loteAutoPesqED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' As in the other replies, the name passed is return without brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaLoteAuto, sending one loteAutoPesqED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class listaLoteAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the single payload; no other state is kept.
        ''' </summary>
        Private loteAutoPesqEDField As loteAutoPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoPesqED() As loteAutoPesqED
            Get
                Return Me.loteAutoPesqEDField
            End Get
            Set
                Me.loteAutoPesqEDField = value
                Me.RaisePropertyChanged("loteAutoPesqED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply to incluiAutoAnulado, shaped like excluiAutoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class incluiAutoAnuladoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiAutoAnulado. It uses the same payload type as excluiAuto, autoPesqED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class incluiAutoAnulado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned, in which case the request has no autoPesqED child.
        ''' </summary>
        Private autoPesqEDField As autoPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property autoPesqED() As autoPesqED
            Get
                Return Me.autoPesqEDField
            End Get
            Set
                Me.autoPesqEDField = value
                Me.RaisePropertyChanged("autoPesqED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the incluiAutoAnulado call. IsWrapped places the body member inside an
    ''' element named by WrapperName in WrapperNamespace, which reproduces the incluiAutoAnulado
    ''' element that the data class above describes. The trailing 1 keeps the .NET name distinct
    ''' from that data class, because both live in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAutoAnulado", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAutoAnulado1
        
        ''' <summary>
        ''' A public field rather than a property, so assignments here raise no change notification.
        ''' Order 0 makes it the first child of the wrapper, and the XmlElement form applies when
        ''' the message is written with the XML serializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public autoPesqED As autoPesqED
        
        ''' <summary>
        ''' The parameterless constructor lets the service model create an empty instance before
        ''' filling the body field from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor for building a request in one step. The parameter shadows the
        ''' field name, so Me is needed to reach the field.
        ''' </summary>
        Public Sub New(ByVal autoPesqED As autoPesqED)
            MyBase.New
            Me.autoPesqED = autoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the incluiAutoAnuladoResponse element. It declares no body members, so only the
    ''' wrapper itself is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAutoAnuladoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAutoAnuladoResponse1
        
        ''' <summary>
        ''' The only constructor; there is nothing to fill in, so the reply conveys completion only.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract that sends listaLoteAuto with a single loteAutoPesqED body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaLoteAuto1
        
        ''' <summary>
        ''' Same namespace and Order 0 pattern as the other body members, so the payload is the
        ''' wrapper's first child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loteAutoPesqED As loteAutoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loteAutoPesqED As loteAutoPesqED)
            MyBase.New
            Me.loteAutoPesqED = loteAutoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Receives listaLoteAutoResponse; the result is read from the return child of the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaLoteAutoResponse1
        
        ''' <summary>
        ''' Bracketed so the keyword can serve as a field name, which makes the member name match
        ''' the return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As loteAutoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter and the field share the escaped name. Me.[return] selects the field;
        ''' without it, the assignment would target the parameter itself.
        ''' </summary>
        Public Sub New(ByVal [return] As loteAutoPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for abreLoteAuto, carrying a loteAutoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="abreLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class abreLoteAuto1
        
        ''' <summary>
        ''' Public body field that a caller sets directly or through the one-argument constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty wrapper for the abreLoteAuto reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="abreLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class abreLoteAutoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for fechaLoteAuto. It has the same shape as abreLoteAuto1, so WrapperName
    ''' alone decides which call the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="fechaLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class fechaLoteAuto1
        
        ''' <summary>
        ''' Same layout as the abreLoteAuto1 body field, down to the namespace and Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty wrapper for the fechaLoteAuto reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="fechaLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class fechaLoteAutoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for consultaSimplesAutoPorAit, sending autoED inside the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesAutoPorAit", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesAutoPorAit1
        
        ''' <summary>
        ''' The body field shares its name and type with the data class property, so both describe
        ''' the same autoED child element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public autoED As autoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal autoED As autoED)
            MyBase.New
            Me.autoED = autoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract; it reads autoED from the return child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesAutoPorAitResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesAutoPorAitResponse1
        
        ''' <summary>
        ''' Escaped keyword name, matching the return element the service sends back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As autoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New consultaSimplesAutoPorAitResponse1(x) sets [return] to x. Passing
        ''' Nothing leaves the field Nothing, the same result as the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal [return] As autoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
