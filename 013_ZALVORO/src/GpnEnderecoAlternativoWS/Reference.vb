' Defines the XML-serializable message bodies for an alternative-address web service. Four request
' wrappers (consultaEnderecoCodIndiv, consulta, inclui, desativa) each carry one
' enderecoAlternativoED in arg0. Three response wrappers carry one in return. XmlSerializer maps
' each property to a single unqualified child element of the class's XML type. Every class keeps
' its payload in a private field and raises PropertyChanged through its own RaisePropertyChanged
' on each assignment; the classes share no state. Option Strict Off lets this file compile with
' implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace GpnEnderecoAlternativoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaEnderecoCodIndiv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0, Nothing until assigned. The element attribute leaves IsNullable
        ''' at its default of False, so XmlSerializer omits the arg0 element entirely while this is
        ''' Nothing rather than writing an xsi:nil element.
        ''' </summary>
        Private arg0Field As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As enderecoAlternativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is stored before the event fires so handlers that read arg0 already
                ' see the new value.
                Me.arg0Field = value
                ' Fires on every assignment, including when the same instance or Nothing is
                ' assigned again, so listeners cannot assume the value actually changed.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent is a no-op when no handler is attached, so plain serialization use
            ' without data binding never needs a subscriber. The name string is passed unchecked,
            ' so renaming the property without updating the string leaves binding listeners
            ' refreshing nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaEnderecoCodIndivResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the deserialized reply payload. The property is written [return] because Return is
        ''' a Visual Basic keyword, but XmlSerializer still reads and writes the element as plain
        ''' return.
        ''' </summary>
        Private returnField As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As enderecoAlternativoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Assigned by XmlSerializer when a reply body is read, so PropertyChanged also
                ' fires during deserialization, not only when code sets it.
                Me.returnField = value
                ' Uses the unbracketed name, which is the property name that reflection and data
                ' binding report.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Partial Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for consulta; same field layout as consultaEnderecoCodIndiv, so the two
        ''' differ on the wire only in their XML element names.
        ''' </summary>
        Private arg0Field As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As enderecoAlternativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the store, following the same order as the other setters in this
                ' namespace.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class declares its own event and raiser instead of sharing a base class, so
            ' handlers attach per instance and per type.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply payload for consulta; stays Nothing if the reply body has no return element.
        ''' </summary>
        Private returnField As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As enderecoAlternativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string must stay "return" to match the property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this response object, letting one handler serve several instances.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Partial Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for inclui; the same enderecoAlternativoED type is used for input and
        ''' output across all operations here.
        ''' </summary>
        Private arg0Field As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As enderecoAlternativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Reassignment replaces the reference only; the previous object is not copied or
                ' cleared.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Declared Protected, so code in another Partial part or a subclass can raise the
            ' change notification for additional members.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Partial Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply payload for inclui, read back into the same enderecoAlternativoED shape that was
        ''' sent in arg0.
        ''' </summary>
        Private returnField As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As enderecoAlternativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event still fires when the assigned value is Nothing.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Listeners are invoked synchronously on the thread that performed the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Partial Public Class desativa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for desativa, serialized under the same XML namespace as every other
        ''' wrapper here.
        ''' </summary>
        Private arg0Field As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As enderecoAlternativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Order:=0 on this single element fixes its position first inside the desativa
                ' element.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same raising pattern as the other wrappers; a handler added to one instance never
            ' hears changes on another.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
