' Defines the SOAP message shapes for calls to the service in this namespace, in two forms:
' XML-type classes that expose one payload through a notifying property, and message-contract
' classes that wrap a request or response body in an element named after the operation. A request
' carries its input in arg0, which is written as a single unqualified child of the wrapper
' element, and the reply is read back into the matching response class's return member. Response
' members hold either one recCnhED, an array of recCnhED, a Boolean, or nothing. With Option
' Strict Off, implicit narrowing conversions and late binding compile in this file, so type
' mismatches show up at run time instead.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace HabRecCnhWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class isUltimoFormulario
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until assigned. The XML serializer fills it
        ''' through the public setter, so deserializing an arg0 element also raises PropertyChanged.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhCobolED
        
        ''' <summary>
        ''' Order 0 puts arg0 first in the element sequence. Unqualified form writes the child
        ''' element without the type's namespace, while the enclosing element keeps it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhCobolED
            Get
                ' Returns whatever was last stored, with no lazy creation, so reading before any
                ' assignment gives Nothing.
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads arg0
                ' during the event already sees the new value.
                Me.arg0Field = value
                ' Raised on every assignment, including one that repeats the current value,
                ' because nothing compares the old and new values first.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive this instance as sender and the changed property's name in the event
        ''' arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so code in other parts of this partial class, or in a derived class, can
        ''' raise the event for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent with no subscribers does nothing, so no null check is
            ' needed before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class pesquisaCondutor
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the search input for pesquisaCondutor. It is the same recCnhPesqED type used by
        ''' most request classes here.
        ''' </summary>
        Private arg0Field As recCnhPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recCnhPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The assignment is kept ahead of the notification so that listeners never observe
                ' the old value.
                Me.arg0Field = value
                ' The string must match the property name exactly, or bindings listening for arg0
                ' will miss the change.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event because no common base class supplies one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs is created on each call; nothing is cached between
            ' raises.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class pesquisaFormAntigoProtocolo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload of pesquisaFormAntigoProtocolo. It has the same shape as pesquisaCondutor, and
        ''' only the XML type name tells the two apart on the wire.
        ''' </summary>
        Private arg0Field As recCnhPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recCnhPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference that was passed in. Later changes the caller makes to that
                ' object are not announced by this class.
                Me.arg0Field = value
                ' Notifies only arg0. Changes inside the recCnhPesqED object itself are outside
                ' what this event reports.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is Me, so a handler shared by several instances can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class consultaCNHResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Named returnField because Return is a reserved word. The XML element name comes from the
        ''' property, not from this field.
        ''' </summary>
        Private returnField As recCnhED
        
        ''' <summary>
        ''' The brackets escape the keyword. Reflection and the serializer see the member name as
        ''' return, so the element is written as return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As recCnhED
            Get
                Return Me.returnField
            End Get
            Set
                ' Keeps the single recCnhED result of consultaCNH. This response class carries one
                ' object, not an array.
                Me.returnField = value
                ' Passes return without brackets, since brackets exist only in source. A handler
                ' comparing PropertyName with "return" therefore matches.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the only place the event fires for this class, so every notification comes
            ' from the return setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class consultaCNH
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As recCnhPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class verificaMotivoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' verificaMotivoResponse has no data members, so it maps to an empty element and this
        ''' event is never raised by the code shown.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Available to partial or derived code that adds properties. Nothing in this class
            ' calls it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class verificaMotivo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for verificaMotivo, the operation whose reply classes carry no value.
        ''' </summary>
        Private arg0Field As recCnhPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recCnhPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' A plain reference store with no validation, so Nothing is accepted and simply
                ' leaves the element out.
                Me.arg0Field = value
                ' Fires after the store, in the same order as the other setters in this file.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs synchronously on the caller's thread, so slow handlers delay the setter's
            ' return.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Partial Public Class listaCnh
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Input for listaCnh, whose reply in listaCnhResponse is an array rather than a single
        ''' record.
        ''' </summary>
        Private arg0Field As recCnhPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recCnhPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assignment and notification follow the same pattern as the other XML-type
                ' classes, so a change here should stay consistent with them.
                Me.arg0Field = value
                ' The property name is passed as a literal, so renaming arg0 without updating this
                ' string would break listeners.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments hold only the name; handlers must read arg0 again to get the new
            ' value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCnh", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaCnh1
        
        ''' <summary>
        ''' The body member takes the service namespace, and Unqualified form writes arg0 without a
        ''' namespace inside the listaCnh wrapper. The suffix 1 keeps this class name distinct from
        ''' listaCnh, which maps the same element name as an XML type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' A parameterless constructor lets the serializer create an instance before it fills
        ''' fields from incoming XML. It leaves arg0 as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor for building a request in one step.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' Me is needed because the parameter shares the field's name, and without it the
            ' parameter would be assigned to itself.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCnhResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaCnhResponse
        
        ''' <summary>
        ''' XmlElement with the explicit name return on an array writes each item as its own sibling
        ''' return element, with no container. For example, two records produce two return elements
        ''' directly under listaCnhResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recCnhED
        
        ''' <summary>
        ''' Leaves return as Nothing until the serializer or a caller supplies an array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the whole result array at once; the parentheses after the name make the parameter
        ''' an array.
        ''' </summary>
        Public Sub New(ByVal [return]() As recCnhED)
            MyBase.New
            ' Arrays are reference types, so this stores the caller's array itself. Later edits to
            ' its items through either reference are seen by both.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaMotivo", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaMotivo1
        
        ''' <summary>
        ''' Request body for verificaMotivo. It has the same arg0 layout as the other recCnhPesqED
        ''' requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' Needed so that incoming or outgoing messages can be built without arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' Copies the argument into the public field. Since the field is public, it can also be
            ' set directly after construction.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaMotivoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class verificaMotivoResponse1
        
        ''' <summary>
        ''' verificaMotivoResponse1 declares no body members, so its wrapper element is empty and
        ''' reading it yields no data beyond the fact that a reply arrived.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNH", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaCNH1
        
        ''' <summary>
        ''' Input for consultaCNH. It is ordered first, and it is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' Parameterless construction leaves arg0 unset, so the request goes out without an arg0
        ''' element unless it is filled in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' Stored as given, with no check for Nothing.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNHResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaCNHResponse1
        
        ''' <summary>
        ''' Holds a single recCnhED. No name is given in XmlElement because the field name is
        ''' already return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recCnhED
        
        ''' <summary>
        ''' With no argument, return stays Nothing, which is what a reply without a return element
        ''' leaves in place.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller or a test build a complete consultaCNH response directly.
        ''' </summary>
        Public Sub New(ByVal [return] As recCnhED)
            MyBase.New
            ' Me.[return] refers to the field and [return] to the parameter. Both need brackets
            ' because of the keyword.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFormAntigoProtocolo", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaFormAntigoProtocolo1
        
        ''' <summary>
        ''' Request body for pesquisaFormAntigoProtocolo. It shares arg0's type with the XML-type
        ''' class of the same element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' Required for the serializer's construct-then-fill sequence.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' After construction the instance holds the reference, not a separate copy of the
            ' search object.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFormAntigoProtocoloResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaFormAntigoProtocoloResponse
        
        ''' <summary>
        ''' Like listaCnhResponse, the reply is a flat run of return elements, one per recCnhED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recCnhED
        
        ''' <summary>
        ''' The array stays Nothing until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As recCnhED)
            MyBase.New
            ' The assigned array is shared with the caller, not cloned.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCondutor", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaCondutor1
        
        ''' <summary>
        ''' Input for pesquisaCondutor, wrapped in an element of that name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' Gives the serializer an instance it can populate field by field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' Fills the only body member, so the request is complete after this constructor.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCondutorResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaCondutorResponse
        
        ''' <summary>
        ''' The array result is written as repeated return elements, so its length equals the number
        ''' of return elements in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recCnhED
        
        ''' <summary>
        ''' Parameterless form used when the message is read from XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As recCnhED)
            MyBase.New
            ' Stores the array reference unchanged, including Nothing.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isUltimoFormulario", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class isUltimoFormulario1
        
        ''' <summary>
        ''' The only message here whose arg0 is recRecolhimentoCnhCobolED rather than recCnhPesqED,
        ''' matching the isUltimoFormulario XML type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhCobolED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recRecolhimentoCnhCobolED)
            MyBase.New
            ' Fills arg0 with the record to send.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isUltimoFormularioResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class isUltimoFormularioResponse1
        
        ''' <summary>
        ''' A Boolean is a value type, so this field is never Nothing and defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        ''' <summary>
        ''' After this constructor, return is False, and it keeps that value unless the reply
        ''' supplies a return element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            ' Stores a copy of the Boolean, because value types are copied on assignment.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDadosCNH", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaDadosCNH1
        
        ''' <summary>
        ''' Request for consultaDadosCNH. It has the same input type as consultaCNH1, and its reply
        ''' also carries a single recCnhED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' Parameterless constructor used when the message is built by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' Assigns the search object that goes out as the arg0 element.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDadosCNHResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaDadosCNHResponse1
        
        ''' <summary>
        ''' A single result record, written as one return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recCnhED
        
        ''' <summary>
        ''' The result stays Nothing until a reply or a caller sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As recCnhED)
            MyBase.New
            ' Keeps the reference passed in.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCondutorFormAntigo", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaCondutorFormAntigo1
        
        ''' <summary>
        ''' Input for pesquisaCondutorFormAntigo, which uses the same recCnhPesqED type as
        ''' pesquisaCondutor1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' Parameterless construction for the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            ' Sets the only body member of the request.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaCondutorFormAntigoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaCondutorFormAntigoResponse
        
        ''' <summary>
        ''' An array reply written as sibling return elements, in the same layout as
        ''' pesquisaCondutorResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recCnhED
        
        ''' <summary>
        ''' The return array starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As recCnhED)
            MyBase.New
            ' The array reference is stored as given, so later edits to its items by the caller
            ' remain visible through this field.
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
