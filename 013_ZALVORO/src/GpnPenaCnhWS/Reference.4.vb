' Defines the XML-serializable message classes for a web service in the namespace given on each
' XmlTypeAttribute. Each request class wraps its input in arg0, and lista also carries arg1. Each
' response class wraps its result in a property named return. ordem and propriedadesLista are
' nested value classes: lista carries a propriedadesLista, which holds an array of ordem. Every
' class implements INotifyPropertyChanged the same way: a setter stores the value in its backing
' field, then calls RaisePropertyChanged with the property's name.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS

    ''' <summary>
    ''' XmlTypeAttribute places this type's XML in the service namespace. SerializableAttribute also
    ''' allows runtime serialization of its fields. DebuggerStepThroughAttribute makes the debugger
    ''' step over these trivial accessors. DesignerCategoryAttribute("code") makes the IDE open the
    ''' file in code view instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until arg0 is set. XmlSerializer omits the arg0 element when this
        ''' reference is Nothing, because the attribute below does not set IsNullable.
        ''' </summary>
        Private arg0Field As penaCnhED

        ''' <summary>
        ''' Unqualified form writes the child element as plain arg0 without a namespace prefix.
        ''' Order 0 makes it the first element of the sequence, which matters once a class has more
        ''' than one element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As penaCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The event fires only after the field is assigned, so a handler that reads arg0
                ' sees the new value. It also fires when the same value is assigned again, because
                ' nothing compares the old and new values.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Shared notification point for every property of this class. Handlers receive the sender
        ''' and the property's name, not the old or new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setting a
            ' property with no subscribers is a plain assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper whose single element holds a penaCnhED result. It has the same structure as
    ''' the request classes, but its property is named return instead of arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As penaCnhED

        ''' <summary>
        ''' The element takes its name from the property, so it serializes as return in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As penaCnhED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name is passed without brackets, which matches the name that reflection and
                ' data binding report for this property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper that sends one penaCnhED as arg0, the only element in its sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As penaCnhED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As penaCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the assignment, even when a value equal to the current one is set
                ' again.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for consultaCadastradaOuInclui. Like the other response classes, it wraps
    ''' one penaCnhED under the return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class consultaCadastradaOuIncluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As penaCnhED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As penaCnhED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Uses the lowercase name return, the same string the other response classes pass.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper with one penaCnhED argument. Its structure matches inclui, so only the root
    ''' type name tells the two XML messages apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class consultaCadastradaOuInclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As penaCnhED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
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
    ''' Holds a Boolean and a string, serialized as two elements, crescente then propriedade.
    ''' Instances are used as the items of propriedadesLista.ordenacao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A new instance holds False. Boolean is a value type and there is no matching Specified
        ''' flag, so crescente is always written, and an unset value cannot be told apart from
        ''' False.
        ''' </summary>
        Private crescenteField As Boolean

        ''' <summary>
        ''' Starts as Nothing. When it is Nothing, the propriedade element is left out of the
        ''' serialized XML.
        ''' </summary>
        Private propriedadeField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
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
        ''' Order 1 places propriedade after crescente. When element orders are set, the serializer
        ''' writes them in this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds an array of ordem followed by two Integer elements, in the order ordenacao, primeiro,
    ''' quantidade. lista sends an instance of it as arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing array for ordenacao. Assigning a new array replaces the reference held here.
        ''' </summary>
        Private ordenacaoField() As ordem

        ''' <summary>
        ''' Defaults to 0 and, as a value type with no Specified flag, is always serialized, so an
        ''' unset primeiro goes out as 0.
        ''' </summary>
        Private primeiroField As Integer

        ''' <summary>
        ''' Also defaults to 0 and is always written, so the XML never leaves quantidade out.
        ''' </summary>
        Private quantidadeField As Integer

        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as its own ordenacao element, with no
        ''' wrapper. For example, two ordem items become two ordenacao siblings before primeiro.
        ''' IsNullable True means a Nothing item is written as an empty ordenacao element with
        ''' xsi:nil="true" instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)> _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                ' The event fires only when the whole array is replaced. Changing an item inside
                ' the array, or a property of one of its ordem objects, does not raise it here.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places primeiro after all the repeated ordenacao elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 makes quantidade the last element of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The only request class here with two arguments: arg0 carries a penaCnhED and arg1 carries a
    ''' propriedadesLista, serialized in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As penaCnhED

        ''' <summary>
        ''' Stays Nothing until set. When it is Nothing, the arg1 element is left out, so none of
        ''' the ordenacao, primeiro or quantidade values are sent.
        ''' </summary>
        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As penaCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places arg1 after arg0 in the lista element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response for consultaPenaDefaultSDDI165ARecusa. Its request takes a processoPenalidadeED,
    ''' but the result returned here is typed as penaCnhED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class consultaPenaDefaultSDDI165ARecusaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As penaCnhED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As penaCnhED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised with the same return name used by the other response classes, so one
                ' handler can serve all of them.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose arg0 is a processoPenalidadeED, not the penaCnhED used by the other
    ''' arg0 properties in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class consultaPenaDefaultSDDI165ARecusa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The declared type decides which XML structure the serializer expects inside the arg0
        ''' element.
        ''' </summary>
        Private arg0Field As processoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As processoPenalidadeED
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
    ''' Response for consultaPenaDefaultSDDI165. It has the same structure as the ARecusa response:
    ''' a single penaCnhED under return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class consultaPenaDefaultSDDI165Response
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As penaCnhED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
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

    ''' <summary>
    ''' Request wrapper with a single processoPenalidadeED argument. Its structure matches
    ''' consultaPenaDefaultSDDI165ARecusa, so the two messages differ only in their root type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/")> _
    Public Class consultaPenaDefaultSDDI165
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As processoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after each assignment, including assigning Nothing, which then omits arg0
                ' from the serialized request.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
