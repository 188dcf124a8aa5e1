' Defines XML-serializable classes that each wrap the data travelling in one web service operation
' message, under the namespace named in XmlTypeAttribute. Classes with arg0 (and, in one case,
' arg1) properties carry call arguments, while the classes ending in Response carry a single
' return element. XmlSerializer reads and writes each property as an unqualified child element at
' the position given by its Order value. Every setter first stores the value and then raises
' PropertyChanged with the property's name, so bound listeners see each assignment. The classes
' share no state and need no particular call order.
Namespace GpnPenaCnhWS

''' <summary>
''' Serializable allows runtime serialization of the private backing fields, DebuggerStepThrough
''' makes the debugger step over these trivial accessors, and XmlTypeAttribute puts the type in the
''' service namespace used when the serializer maps it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class consultaPenaImposicao
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned; XmlSerializer leaves a Nothing reference element out of the
    ''' XML because IsNullable is not set on the element attribute.
    ''' </summary>
    Private arg0Field As processoPenalidadeED
    
    ''' <summary>
    ''' Form Unqualified writes the element name without a namespace, and Order 0 makes it the first
    ''' child. Once any member uses Order, XmlSerializer requires it on every serialized member, so
    ''' any property added here needs an Order too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As processoPenalidadeED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' Raised after the store, so a handler reading arg0 already sees the new value; the
            ' event fires even when the same value is assigned again.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    ''' <summary>
    ''' With no subscribers, RaiseEvent does nothing, so RaisePropertyChanged needs no null check
    ''' before raising.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can report its own changes; the name is passed to listeners
    ''' unchanged, so it must match the property name exactly.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class obtemPenaGenericoResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Filled by the serializer from the response's return element and left Nothing when that
    ''' element is absent.
    ''' </summary>
    Private returnField As penaCnhED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As penaCnhED
        Get
            Return Me.returnField
        End Get
        Set
            Me.returnField = value
            ' Passes "return" without brackets: the brackets on the property only escape the
            ' Visual Basic keyword, and listeners see the plain name.
            Me.RaisePropertyChanged("return")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as consultaPenaImposicao, one processoPenalidadeED as arg0; the serializer tells the
''' two apart only by class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class obtemPenaGenerico
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As processoPenalidadeED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As processoPenalidadeED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' Raised on every assignment, including when the message is filled during
            ' deserialization.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries a penaCnhED return element, the same shape as obtemPenaGenericoResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class consultaPenaCadastradaResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private returnField As penaCnhED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As penaCnhED
        Get
            Return Me.returnField
        End Get
        Set
            Me.returnField = value
            ' As in the other response classes, the plain name "return" is what listeners receive.
            Me.RaisePropertyChanged("return")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Takes a penaCnhED as its argument, the same type that the penaCnhED response classes return, so
''' a returned object can be passed back in as arg0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class consultaPenaCadastrada
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As penaCnhED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As penaCnhED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' Notification follows the store, matching every other setter here.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same single penaCnhED arg0 shape as consultaPenaCadastrada; only the class name sets the two
''' apart in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class pesquisa
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As penaCnhED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As penaCnhED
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
''' Returns an examePenaCnhED, the same type consultaQuantidadeAulasHAB takes as its argument.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class consultaQuantidadeAulasHABResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private returnField As examePenaCnhED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As examePenaCnhED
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
''' Takes one examePenaCnhED as arg0; a Nothing value sends the message with no child element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class consultaQuantidadeAulasHAB
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As examePenaCnhED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As examePenaCnhED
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
''' Carries the penaCnhED returned for the tipoProcessoPenalidadeED and arg1 values sent in
''' consultaPenaDefaultPorTipoProcessoPenalidade.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class consultaPenaDefaultPorTipoProcessoPenalidadeResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private returnField As penaCnhED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As penaCnhED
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.service.example/")>  _
Public Class consultaPenaDefaultPorTipoProcessoPenalidade
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized first, at Order 0, ahead of arg1.
    ''' </summary>
    Private arg0Field As tipoProcessoPenalidadeED
    
    ''' <summary>
    ''' XmlSerializer pairs this field with arg1FieldSpecified through the arg1Specified property:
    ''' arg1 is written only while that flag is True, and when reading, the flag becomes True if the
    ''' arg1 element is present.
    ''' </summary>
    Private arg1Field As categoriaEnum
    
    ''' <summary>
    ''' Defaults to False, so a newly built instance leaves arg1 out of the XML until a caller sets
    ''' arg1Specified to True; assigning arg1 does not change this flag. For example, setting only
    ''' arg0 and arg1 sends just the arg0 element.
    ''' </summary>
    Private arg1FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As tipoProcessoPenalidadeED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places arg1 after arg0 in the message.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property arg1() As categoriaEnum
        Get
            Return Me.arg1Field
        End Get
        Set
            Me.arg1Field = value
            Me.RaisePropertyChanged("arg1")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; its name, ending in Specified, is what makes
    ''' XmlSerializer treat it as arg1's presence switch.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property arg1Specified() As Boolean
        Get
            Return Me.arg1FieldSpecified
        End Get
        Set
            Me.arg1FieldSpecified = value
            ' The flag raises its own notification, separate from arg1's, so setting both raises
            ' two events.
            Me.RaisePropertyChanged("arg1Specified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared pattern with the other classes: build the event arguments from the name and raise to
    ''' all current subscribers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
