' Defines the data sent to and received from a SOAP service in two layers: XML-serializable body
' classes (lista, altera, inclui, desativa, associaAlegacaoTipoPenalidade, their Response classes,
' and propriedadesLista) and WCF message contracts (the classes ending in 1) whose wrapper names
' equal those body class names. A caller fills a message contract through its constructor or
' public fields. WCF then writes one wrapper element named after the operation and serializes each
' member in ascending Order. In the body classes, every setter stores into a private field and
' then raises PropertyChanged. Nothing here validates values, and Option Strict Off lets implicit
' narrowing conversions compile anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnAlegacaoWS
    
    ''' <summary>
    ''' Carries the second argument of the lista operation: an array of ordem plus two integers. The
    ''' XmlType namespace applies to the type itself, while Form Unqualified on each member writes
    ''' its child elements without a namespace. DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned. XmlElement on an array writes each item as a repeated sibling
        ''' element named ordenacao, with no enclosing element, so a Nothing array and an empty
        ''' array both produce no output.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Value type with default 0. There is no companion Specified flag, so it is always
        ''' serialized, and an unset value is sent as 0 rather than omitted.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Same as primeiroField: always written, 0 when never assigned.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' Returns the stored array reference itself, so changes made through that
                ' reference to its items raise no PropertyChanged.
                Return Me.ordenacaoField
            End Get
            Set
                ' IsNullable true on this member means a Nothing entry inside the array is written
                ' as an element marked xsi:nil instead of being skipped, which keeps the item
                ' count and positions on the wire.
                Me.ordenacaoField = value
                ' The name passed must match the property name exactly, because listeners compare
                ' it as a string. Renaming the property without changing this literal breaks
                ' bindings silently.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                ' Order values 0, 1, 2 fix the element sequence as ordenacao, primeiro,
                ' quantidade. XmlSerializer requires an Order on every member once any member uses
                ' one.
                Return Me.primeiroField
            End Get
            Set
                ' The old and new values are not compared, so assigning the same number, for
                ' example 10 over 10, still raises the event.
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                ' Returns 0 until a value is set.
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates the hidden backing field PropertyChangedEvent for this event, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class, and Protected so subclasses can report their own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list into a local first, so a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method does nothing, so setters
            ' work without any listener.
            If (Not (propertyChanged) Is Nothing) Then
                ' Calls every attached handler in turn with this instance as sender. An exception
                ' from a handler propagates out of the setter after the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Body shape of the lista request: arg0 is written first, then arg1, as Order 0 and 1
        ''' require. The same element names and order appear in lista1, which WCF sends inside a
        ''' wrapper element named lista.
        ''' </summary>
        Private arg0Field As alegacaoED
        
        ''' <summary>
        ''' Holds a reference to the propriedadesLista instance, not a copy, so later changes to
        ''' that object show up here without raising arg1 on this class.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As alegacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing the reference raises the event even when the new value is Nothing.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                ' Nothing until assigned. XmlSerializer omits a Nothing non-nullable element
                ' rather than writing it as empty.
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as propriedadesLista: VB supplies PropertyChangedEvent as the backing
        ''' field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Checking the local copy, not the field, is what avoids a race with handlers being
            ' removed.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' alteraResponse has no data members, so it serializes as an empty element. No code in the
        ''' class calls RaisePropertyChanged, so this event is never raised.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Present only for subclasses, since the class has no properties of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Body shape of the altera request, with a single arg0 element. altera1 uses the same
        ''' member name and order inside its altera wrapper.
        ''' </summary>
        Private arg0Field As alegacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As alegacaoED
            Get
                ' Returns the stored reference, not a copy.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the field is assigned, so a handler that reads arg0 sees the new
                ' value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as the other body classes in this file.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Handlers attached to one instance only see changes made to that instance.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class associaAlegacaoTipoPenalidadeResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' associaAlegacaoTipoPenalidadeResponse carries no data, so a successful reply is just an
        ''' empty element, and this event is never raised from within the class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Not called by anything inside this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class associaAlegacaoTipoPenalidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First element of the associaAlegacaoTipoPenalidade body, written before both arrays
        ''' because of Order 0.
        ''' </summary>
        Private arg0Field As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' Written as repeated arg1 elements directly after arg0. Both Nothing and an empty array
        ''' produce no arg1 elements at all, so a receiver cannot tell them apart.
        ''' </summary>
        Private arg1Field() As alegacaoED
        
        ''' <summary>
        ''' Written as repeated arg2 elements after every arg1 element. The two arrays are
        ''' serialized independently, so their lengths need not match.
        ''' </summary>
        Private arg2Field() As alegacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoProcessoPenalidadeED
            Get
                ' Returns Nothing until arg0 is assigned.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The same method serves all three properties; only the name string identifies
                ' which one changed.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As alegacaoED()
            Get
                ' Returns the live array, so an item replaced through it, such as arg1(0) = x,
                ' raises no event.
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Only replacing the whole array raises the arg1 notification.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("arg2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property arg2() As alegacaoED()
            Get
                ' Nothing until assigned, and then left out of the XML entirely.
                Return Me.arg2Field
            End Get
            Set
                Me.arg2Field = value
                ' Raised even when the same array reference is assigned again.
                Me.RaisePropertyChanged("arg2")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each class, so there is no shared base for these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The local copy makes the check and the call refer to the same delegate.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single value returned by the inclui operation.
        ''' </summary>
        Private returnField As alegacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As alegacaoED
            Get
                ' The property is written as [return] because return is a VB keyword. The brackets
                ' are not part of the name, so the XML element is named return.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event reports the bare name return, which matches the property name that
                ' binding frameworks see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no listener attached, setting the return value has no side effect beyond
            ' storing it.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Body shape of the inclui request. inclui1 sends the same arg0 element inside its inclui
        ''' wrapper.
        ''' </summary>
        Private arg0Field As alegacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As alegacaoED
            Get
                ' Returns Nothing when nothing has been assigned.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The name is a string literal, so compile-time renaming tools will not update it.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as the other body classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skips the call when no handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class desativaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' desativaResponse has no members, so it serializes as an empty element, and no code in
        ''' the class raises this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for subclasses, since no setter exists here to call it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class desativa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Body shape of the desativa request, with one arg0 element.
        ''' </summary>
        Private arg0Field As alegacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As alegacaoED
            Get
                ' Returns the stored reference unchanged.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised only after the new value is stored.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as the other body classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Reads the local copy, not PropertyChangedEvent, to avoid a race with handler
            ' removal.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1
        
        ''' <summary>
        ''' Message contract for the desativa reply. IsWrapped with WrapperName desativaResponse
        ''' makes WCF expect one element of that name, and with no body members the wrapper is
        ''' empty. A public parameterless constructor is required so WCF can create the instance
        ''' while deserializing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoED
        
        '''<remarks/>
        Public Sub New()
            ' Used by WCF when it reads a message. arg0 stays Nothing until the body is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As alegacaoED)
            ' Convenience constructor that only stores the argument, with no validation.
            MyBase.New
            ' arg0 is a public field, not a property, so assignments here and elsewhere raise no
            ' change notification.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaAlegacaoTipoPenalidade", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associaAlegacaoTipoPenalidade1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As alegacaoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute("arg2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2() As alegacaoED
        
        '''<remarks/>
        Public Sub New()
            ' Leaves all three fields Nothing, so a message sent without setting them carries only
            ' the wrapper and no arg elements.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1() As alegacaoED, ByVal arg2() As alegacaoED)
            ' Arguments map by position to Order 0, 1 and 2, so swapping arg1 and arg2 in a call
            ' compiles but sends the arrays under each other's element names.
            MyBase.New
            ' Stores the reference as given, not a copy.
            Me.arg0 = arg0
            ' The caller's array is kept by reference, so changing it before the call is sent
            ' changes what is serialized.
            Me.arg1 = arg1
            ' Same by-reference rule as arg1, and the two arrays may have different lengths.
            Me.arg2 = arg2
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoED
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless constructor needed when WCF builds the altera request while reading a
            ' message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As alegacaoED)
            ' Stores arg0 without checking it. A Nothing value leaves the element out of the
            ' altera wrapper.
            MyBase.New
            ' The field name matches the XML element name arg0, because XmlElement sets no other
            ' name.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        '''<remarks/>
        Public Sub New()
            ' alteraResponse1 has no body members, so the reply is an empty alteraResponse
            ' wrapper. The constructor exists so WCF can create the instance while deserializing.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        '''<remarks/>
        Public Sub New()
            ' Leaves arg0 and arg1 Nothing. Both are then omitted, and the lista wrapper is sent
            ' empty.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As alegacaoED, ByVal arg1 As propriedadesLista)
            ' The two arguments become the arg0 and arg1 elements, in that order, inside the lista
            ' wrapper.
            MyBase.New
            ' Stores the reference, so later changes to the object before sending are serialized
            ' too.
            Me.arg0 = arg0
            ' The propriedadesLista passed here is serialized with its own member order of
            ' ordenacao, primeiro, quantidade nested under arg1.
            Me.arg1 = arg1
        End Sub
    End Class
    
End Namespace
