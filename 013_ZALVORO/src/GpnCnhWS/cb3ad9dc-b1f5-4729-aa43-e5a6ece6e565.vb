' Defines the XML shapes of request and response elements for a set of SOAP operations that share
' one XML namespace, in two parallel forms. The first group are classes mapped by XmlSerializer:
' each request class holds a single arg0 element and raises PropertyChanged whenever arg0 is
' assigned, while each response class has no members, so its element has no content. The second
' group, whose names end in 1, are message contracts whose wrapper names repeat the request and
' response element names, so a caller builds one with its arg0 and the wrapper encloses it in the
' matching element. Instances share no state; each object holds only its own arg0. Option Strict
' Off allows implicit narrowing conversions and late binding, and Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On


Namespace GpnCnhWS
    
    ''' <summary>
    ''' Serializable permits runtime serialization, DebuggerStepThrough makes the debugger step over
    ''' these members, and XmlType places the element in the shown namespace. The same attribute set
    ''' is repeated on each XmlSerializer class below. A namespace change must therefore be made on
    ''' every one of them and on every message contract wrapper, or the two forms will stop
    ''' agreeing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class cancelaRecolhimentoCnhHAB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until a caller assigns it, and the getter
        ''' returns it as stored. Unlike the other request classes, its type is
        ''' recRecolhimentoCnhCobolED rather than cnhED.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhCobolED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhCobolED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads arg0
                ' inside PropertyChanged already sees the new value.
                Me.arg0Field = value
                ' The event fires on every assignment, even when the same value or Nothing is
                ' assigned again, because the old value is never compared. The string must match
                ' the property name exactly, or listeners that bind by name will not refresh.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. Within this class it is raised only through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can signal its own property names. It passes
        ''' propertyName through without checking it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting arg0 on an
            ' unobserved instance has no visible side effect.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class substituiRecolhimentoCnhResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This response type declares no properties, so its element is written and read with no
        ''' child content. Within this class the event is raised only if a derived class calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept in the same shape as in the request classes, so a property added here later can
        ''' raise the event in the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class substituiRecolhimentoCnh
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the cnhED that is sent as the only arg0 child. Order 0 places it first, which
        ''' matters only if more elements with their own Order values are added.
        ''' </summary>
        Private arg0Field As cnhED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning stores the value and then notifies listeners under the name arg0, in
                ' that order, as in every request class in this namespace.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class cancelaRecolhimentoInternoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No members, so the response element is empty. Receiving it carries no data beyond the
        ''' fact that the element arrived.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class cancelaRecolhimentoInterno
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the single cnhED argument. It is Nothing until the property setter is
        ''' called.
        ''' </summary>
        Private arg0Field As cnhED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Store first, then notify, so listeners observe the updated argument.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by the arg0 setter through RaisePropertyChanged whenever the argument is
        ''' replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class devolveCnhResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty response shape. Only the element itself is expected, with no child elements to
        ''' read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class devolveCnh
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the cnhED that this request carries. The XmlElement attribute on the property, not
        ''' on the field, decides that it is written as an unqualified arg0 element.
        ''' </summary>
        Private arg0Field As cnhED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The setter does no validation, so Nothing is stored and then reported like any
                ' other value.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class verificaRecolhimentosDivergentesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty response shape. No properties exist, so RaisePropertyChanged has nothing in this
        ''' class to report.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class verificaRecolhimentosDivergentes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Argument storage for this request. It has the same layout as the other cnhED requests,
        ''' so the element differs only by the name its XmlType mapping gives it.
        ''' </summary>
        Private arg0Field As cnhED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Updates the argument and then raises PropertyChanged for arg0. Replacing the
                ' value with an equal one still notifies.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class substituiRecolhimentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty response shape with change notification kept only for uniformity with the request
        ''' classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class substituiRecolhimento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the cnhED argument, read and written only through the arg0 property.
        ''' </summary>
        Private arg0Field As cnhED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Same order as elsewhere: the assignment comes first, so a handler never sees the
                ' previous argument.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiRecolhimento", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiRecolhimento1
        
        ''' <summary>
        ''' A public field rather than a property, so there is no change notification. The message
        ''' contract writes this value as the body member arg0 inside the substituiRecolhimento
        ''' wrapper, and Form Unqualified matches the arg0 of the substituiRecolhimento class above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As cnhED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. A parameterless constructor lets an empty message be created and
        ''' then filled field by field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the message in one step by storing the supplied cnhED in arg0 without checking
        ''' it.
        ''' </summary>
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaRecolhimentosDivergentes", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaRecolhimentosDivergentes1
        
        ''' <summary>
        ''' Body member for the verificaRecolhimentosDivergentes wrapper. Order 0 makes it the first
        ''' and only element inside the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As cnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given argument directly; passing Nothing yields a message whose arg0 is
        ''' empty.
        ''' </summary>
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaRecolhimentosDivergentesResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaRecolhimentosDivergentesResponse1
        
        ''' <summary>
        ''' Response wrapper with no body members. Only the verificaRecolhimentosDivergentesResponse
        ''' wrapper element in the namespace is involved, so the constructor has nothing to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolveCnh", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolveCnh1
        
        ''' <summary>
        ''' The cnhED carried inside the devolveCnh wrapper. Changing its name, namespace or form
        ''' here changes the XML written for the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As cnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument to the public field. Callers can also overwrite the field after
        ''' construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolveCnhResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolveCnhResponse1
        
        ''' <summary>
        ''' Empty devolveCnhResponse wrapper. The reply carries no values to map.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimentoInterno", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimentoInterno1
        
        ''' <summary>
        ''' Body member for the cancelaRecolhimentoInterno wrapper, mirroring the arg0 attributes of
        ''' the cancelaRecolhimentoInterno class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As cnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor. It is equivalent to calling the parameterless one and then
        ''' setting arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimentoInternoResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimentoInternoResponse1
        
        ''' <summary>
        ''' Empty cancelaRecolhimentoInternoResponse wrapper with no fields to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiRecolhimentoCnh", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiRecolhimentoCnh1
        
        ''' <summary>
        ''' Body member for the substituiRecolhimentoCnh wrapper. Like the other wrappers it uses
        ''' cnhED, matching the substituiRecolhimentoCnh class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As cnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the supplied cnhED in arg0 so the message can be sent as built.
        ''' </summary>
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
