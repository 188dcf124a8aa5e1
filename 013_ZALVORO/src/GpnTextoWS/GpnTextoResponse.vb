' Defines the XML message bodies for the texto service operations ativa, desativa, inclui, exclui
' and listaPorTipoTexto, along with result types for ativa, desativa and inclui. Each argument
' type carries its input as arg0 (plus arg1 for listaPorTipoTexto), and each result type carries a
' textoED in the return property. XmlSerializer maps each class to a type in the service namespace
' and each property to an unqualified child element, ordered by its Order value. Every setter
' stores the value and then raises PropertyChanged with the property's name. Instances share no
' state, and the only ordering need is to set properties before serializing.
Option Explicit On

Imports System.Xml.Serialization

Namespace GpnTextoWS
''' <summary>
''' XmlType puts this type in the service namespace. DebuggerStepThrough makes the debugger skip
''' over its accessors, and DesignerCategory("code") keeps design tools from opening the class in a
''' designer view.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class ativaResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the result. It stays Nothing until set or deserialized, and while it is Nothing
    ''' XmlSerializer omits the return element entirely, because the element is not marked nullable.
    ''' </summary>
    Private returnField As textoED
    
    ''' <summary>
    ''' Form Unqualified writes the child element with no namespace even though its parent type is
    ''' namespaced. Order 0 makes it the first and only child.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As textoED
        Get
            Return Me.returnField
        End Get
        Set
            Me.returnField = value
            ' The event is raised after the field is written, so handlers reading the property see
            ' the new value. It fires even when the same value is assigned again, because there is
            ' no equality check.
            Me.RaisePropertyChanged("return")
        End Set
    End Property
    
    ''' <summary>
    ''' With no subscribers, RaiseEvent does nothing. Setting properties during deserialization
    ''' therefore costs only the event-args allocation.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is protected so a derived type can notify for its own properties. The name passed
    ''' must match the property name exactly, for example "return" for the bracketed [return], or
    ''' bindings keyed on that name will not refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same shape as the result types, but the payload element is arg0 rather than return.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class ativa
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the single textoED argument. When it is Nothing, the arg0 element is left out of the
    ''' serialized body.
    ''' </summary>
    Private arg0Field As textoED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As textoED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' The string "arg0" must stay in step with the property name if the property is ever
            ' renamed.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Mirrors ativaResponse. It wraps the textoED result of desativa in a return element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class desativaResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private returnField As textoED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As textoED
        Get
            Return Me.returnField
        End Get
        Set
            Me.returnField = value
            ' The name "return" is raised without brackets, because the brackets only escape the
            ' Visual Basic keyword and are not part of the member name.
            Me.RaisePropertyChanged("return")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps the textoED argument for exclui. No result type for exclui is defined alongside it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class exclui
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As textoED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As textoED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' The event is raised after the store, as in every other setter here.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps the textoED argument for desativa, whose result comes back in desativaResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class desativa
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As textoED
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the only type with two payload elements: a textoED in arg0 followed by a
''' propriedadesLista in arg1. Each is kept in its own field and raises its own change notification.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class listaPorTipoTexto
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As textoED
    
    ''' <summary>
    ''' Holds the propriedadesLista passed alongside the textoED. It can be Nothing independently of
    ''' arg0, in which case only the arg0 element is written.
    ''' </summary>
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
    
    ''' <summary>
    ''' Order 1 puts arg1 after arg0. Once any member has an Order, XmlSerializer requires one on
    ''' every serialized member, so a new property here needs its own Order value, for example 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property arg1() As propriedadesLista
        Get
            Return Me.arg1Field
        End Get
        Set
            Me.arg1Field = value
            ' Only "arg1" is reported here. Setting arg1 does not notify listeners about arg0.
            Me.RaisePropertyChanged("arg1")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps the textoED argument for inclui, whose result comes back in incluiResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class inclui
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As textoED
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries the textoED returned by inclui in a return element, with the same serialization and
''' notification rules as the other result types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.example/")>  _
Public Class incluiResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private returnField As textoED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As textoED
        Get
            Return Me.returnField
        End Get
        Set
            Me.returnField = value
            ' Handlers receive this instance as sender and "return" as the property name.
            Me.RaisePropertyChanged("return")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
