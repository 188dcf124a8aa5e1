' Defines the request and response shapes for a SOAP service whose operations take editalED,
' eventoED, processoPenalidadeED or tipoDocumentoED arguments and return editalED values, arrays
' of them, strings, or an editaisProcessoED. There are two kinds of class. The first five are XML
' types: each holds one editalED behind a property that raises PropertyChanged whenever it is set.
' The rest are message contracts: each places its public fields, in Order sequence, as child
' elements inside a wrapper element named by WrapperName. A caller builds a request contract
' through its constructor, and the service's answer arrives in the matching response contract's
' field named return. No state is shared between instances; each one only keeps the references it
' is handed.
Namespace GpnEditalWS
'''<remarks/>
<Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Serializable()>  _
Partial Public Class consultaDetalhesEditalResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the return property. It is Nothing until something assigns it, and
    ''' assignments made through the property both store the value and notify listeners.
    ''' </summary>
    Private returnField As editalED
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As editalED
        Get
            ' Hands back the stored reference as it is, so callers that change the returned
            ' editalED change the same object this response holds.
            Return Me.returnField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads the property
            ' inside PropertyChanged already sees the new value.
            Me.returnField = value
            ' The literal must match the property name. Binding listeners compare this string, and
            ' any other text would leave them showing a stale value. The setter never compares old
            ' and new values, so assigning the same instance again still raises the event.
            Me.RaisePropertyChanged("return")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared explicitly to satisfy INotifyPropertyChanged, so code that holds the object only
    ''' through that interface can still subscribe.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived type can announce changes under the same event. Every setter in this
    ''' class routes through here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null check
        ' on the event is needed before raising it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Serializable()>  _
Partial Public Class consultaDetalhesEdital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the single argument for the details request type. The XML element named arg0 is read
    ''' into and written from this field through the property below.
    ''' </summary>
    Private arg0Field As editalED
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As editalED
        Get
            ' Returns Nothing while no request body has been assigned. A request built from a
            ' fresh instance therefore carries no arg0 content.
            Return Me.arg0Field
        End Get
        Set
            ' Assignment keeps the caller's reference rather than a copy, so later edits to that
            ' editalED show up here too.
            Me.arg0Field = value
            ' Uses "arg0" rather than "return". Listeners watching this type must subscribe under
            ' the argument's name.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    ''' <summary>
    ''' Same interface event as the response type above. Each class has its own event, so a handler
    ''' attached to one instance hears only that instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Gives every setter in this type one place to raise the change event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Serializable()>  _
Partial Public Class listaEditaisEmConfirmacao
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same single-editalED shape as the details request. Only the XML type name differs, which is
    ''' what lets the serializer tell the two request bodies apart.
    ''' </summary>
    Private arg0Field As editalED
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As editalED
        Get
            ' Nothing until set, and then exactly the instance that was assigned.
            Return Me.arg0Field
        End Get
        Set
            ' Stored first so that handlers triggered on the next line read the updated argument.
            Me.arg0Field = value
            ' The property name is passed as text, so renaming the property without changing this
            ' string would silently break change notification.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    ''' <summary>
    ''' Event raised by this instance's setter; it fires on every assignment, including Nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raising is kept in one helper so that any property added to this partial class can notify in
    ''' the same way.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Serializable()>  _
Partial Public Class cancelaEditalResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Result holder for the cancellation response type, with the same layout as the details
    ''' response: one editalED under the element name return.
    ''' </summary>
    Private returnField As editalED
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As editalED
        Get
            ' Returns the stored editalED, or Nothing if the response carried no return element
            ' and nothing was assigned afterwards.
            Return Me.returnField
        End Get
        Set
            ' The brackets on the property name are needed only where return would otherwise read
            ' as the keyword. Inside the setter the field name avoids the clash.
            Me.returnField = value
            ' The notification name is the escaped keyword's plain text, "return", which matches
            ' the element name the serializer uses.
            Me.RaisePropertyChanged("return")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers see each assignment to return, including assignments the serializer makes while
    ''' reading a response.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each of these five XML types keeps its own copy of this helper, so a change to one does not
    ''' reach the others.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Serializable()>  _
Partial Public Class cancelaEdital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Argument holder for the cancellation request type. It mirrors the other request types, with
    ''' a single editalED exposed as arg0.
    ''' </summary>
    Private arg0Field As editalED
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As editalED
        Get
            ' Nothing until assigned, so a caller must set arg0 before the body carries an
            ' editalED.
            Return Me.arg0Field
        End Get
        Set
            ' Keeps the reference given. Reusing one editalED across several requests means they
            ' all see the same object.
            Me.arg0Field = value
            ' Notifies under "arg0", matching the property and the XML element name.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners registered here receive this instance as the sender.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds a new PropertyChangedEventArgs for each call and passes the name straight through.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class cancelaEdital1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    Public Sub New()
        ' A message contract with only this constructor used starts with arg0 as Nothing. The
        ' class name ends in 1 so it stays distinct from the XML type cancelaEdital above, while
        ' WrapperName still puts cancelaEdital on the wire.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED)
        ' Convenience form for building the request in one step. Its parameter order follows the
        ' body's Order values.
        MyBase.New
        ' Stores the caller's editalED as the single body part, which is written inside the
        ' cancelaEdital wrapper.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaEditalResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class cancelaEditalResponse1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Empty response contract. Its return field remains Nothing until the reply is read into
        ' it or a value is assigned.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return] As editalED)
        ' Lets a service-side or test caller build a filled response directly.
        MyBase.New
        ' After Me. the keyword needs no brackets; this is the same public field declared as
        ' [return] above.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaEditaisEmConfirmacao", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class listaEditaisEmConfirmacao1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    Public Sub New()
        ' The suffix again separates this contract from the XML type listaEditaisEmConfirmacao,
        ' whose name the wrapper element reuses.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED)
        ' Builds the request around one editalED that acts as the query argument.
        MyBase.New
        ' The reference is stored as given, with no check for Nothing.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaEditaisEmConfirmacaoResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class listaEditaisEmConfirmacaoResponse
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute("return", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Here return is an array. The XmlElement attribute named return writes each item as its
        ' own return element directly inside the wrapper, with no enclosing list element. For
        ' example, three editais produce three sibling return elements.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return]() As editalED)
        ' Accepts the whole array at once. An empty or Nothing array writes no return element at
        ' all.
        MyBase.New
        ' Array assignment copies the reference, not the items, so the caller and this response
        ' share one array.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class consultaDetalhesEdital1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Request contract for the details operation, named so it does not clash with the
        ' consultaDetalhesEdital type.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED)
        ' One-argument form; the editalED becomes the arg0 element at Order 0.
        MyBase.New
        ' The stored argument is serialized as an unqualified arg0 element, meaning it has no
        ' namespace of its own inside the qualified wrapper.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesEditalResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class consultaDetalhesEditalResponse1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As editalED
    
    '''<remarks/>
    Public Sub New()
        ' The details reply holds a single editalED, not an array, so at most one return element
        ' is expected.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return] As editalED)
        ' Builds a filled reply around one editalED.
        MyBase.New
        ' Stores the result reference without copying it.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesEditalInterno", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class consultaDetalhesEditalInterno1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Request contract for the Interno variant. Its body has the same single-arg0 layout as
        ' the plain details request; only the wrapper name differs.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED)
        ' Wraps one editalED for that operation.
        MyBase.New
        ' The value ends up as arg0 inside the consultaDetalhesEditalInterno wrapper.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesEditalInternoResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class consultaDetalhesEditalInternoResponse1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Reply for the Interno variant, with one editalED in return.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return] As editalED)
        ' Direct construction of the reply around its result.
        MyBase.New
        ' Keeps the given reference as the result.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="montaCorpo", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class montaCorpo1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Request that sends one editalED and, according to its paired response, receives text
        ' back.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED)
        ' Single-argument constructor that mirrors the body's one part.
        MyBase.New
        ' The stored editalED is serialized as arg0.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="montaCorpoResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class montaCorpoResponse1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As String
    
    '''<remarks/>
    Public Sub New()
        ' This response carries a String rather than an editalED, so return is a single text
        ' element.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return] As String)
        ' Builds the reply from one string.
        MyBase.New
        ' Strings are immutable, so sharing the reference with the caller has no visible effect.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class lista1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=1),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg1 As propriedadesLista
    
    '''<remarks/>
    Public Sub New()
        ' Two body parts. arg0 (Order 0) is written before arg1 (Order 1), and swapping the Order
        ' values would change the element sequence the service receives.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED, ByVal arg1 As propriedadesLista)
        ' Parameters come in the same sequence as the Order values, so positional calls line up
        ' with the wire order.
        MyBase.New
        ' The editalED goes first, as arg0.
        Me.arg0 = arg0
        ' The propriedadesLista follows as arg1. Leaving it Nothing omits its content from the
        ' body.
        Me.arg1 = arg1
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class listaResponse
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute("return", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Array response. Each editalED is written as its own return element, so an empty result
        ' produces a wrapper with no children.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return]() As editalED)
        ' Takes the finished array in one step.
        MyBase.New
        ' The array reference is shared with the caller, not copied.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesEditalOtimizado", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class consultaDetalhesEditalOtimizado1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Request for the Otimizado variant, carrying one editalED as arg0.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED)
        ' Builds the request around that one argument.
        MyBase.New
        ' Stored as given, with no validation.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesEditalOtimizadoResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class consultaDetalhesEditalOtimizadoResponse1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Reply for the Otimizado variant, with a single editalED result.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return] As editalED)
        ' Builds the reply from one editalED.
        MyBase.New
        ' Keeps the result reference.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="geraEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class geraEdital1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As eventoED
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=1),  _
     Global.System.Xml.Serialization.XmlElementAttribute("arg1", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg1() As editalED
    
    '''<remarks/>
    Public Sub New()
        ' The body mixes an eventoED at Order 0 with an editalED array at Order 1. The array is
        ' flattened into repeated arg1 elements, so two editais give one arg0 followed by two arg1
        ' elements.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As eventoED, ByVal arg1() As editalED)
        ' Constructor parameters follow that same Order, taking the event first and then the
        ' array.
        MyBase.New
        ' The event object is stored as arg0.
        Me.arg0 = arg0
        ' The array is shared with the caller. Changing it before the call is sent changes what
        ' gets written.
        Me.arg1 = arg1
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="geraEditalResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class geraEditalResponse
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute("return", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Array reply, written as one return element per editalED directly inside the
        ' geraEditalResponse wrapper.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return]() As editalED)
        ' Takes the result array as a whole.
        MyBase.New
        ' Stores the array reference unchanged.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaEditaisDoProcesso", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class listaEditaisDoProcesso1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As processoPenalidadeED
    
    '''<remarks/>
    Public Sub New()
        ' The only request here whose argument is a processoPenalidadeED rather than an editalED.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As processoPenalidadeED)
        ' Wraps that single argument.
        MyBase.New
        ' Stored as arg0, with no check for Nothing.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaEditaisDoProcessoResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class listaEditaisDoProcessoResponse1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As editaisProcessoED
    
    '''<remarks/>
    Public Sub New()
        ' The reply is a single editaisProcessoED object, not an array, so any grouping of results
        ' lives inside that type.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return] As editaisProcessoED)
        ' Builds the reply around one editaisProcessoED.
        MyBase.New
        ' Keeps the reference as the result.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class pesquisaEdital1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=1),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg1 As propriedadesLista
    
    '''<remarks/>
    Public Sub New()
        ' Same two-part layout as lista1: an editalED at Order 0 followed by a propriedadesLista
        ' at Order 1.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED, ByVal arg1 As propriedadesLista)
        ' Positional parameters match the Order sequence.
        MyBase.New
        ' First body part, written as arg0.
        Me.arg0 = arg0
        ' Second body part, written as arg1.
        Me.arg1 = arg1
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaEditalResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class pesquisaEditalResponse
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute("return", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Array reply with one return element per editalED found.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return]() As editalED)
        ' Takes the whole result array.
        MyBase.New
        ' Shares the array reference with the caller.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="montaCabecalho", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class montaCabecalho1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As editalED
    
    '''<remarks/>
    Public Sub New()
        ' Request that sends one editalED and receives an array of strings in reply.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As editalED)
        ' Single-argument form.
        MyBase.New
        ' Stored as arg0.
        Me.arg0 = arg0
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="montaCabecalhoResponse", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class montaCabecalhoResponse
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute("return", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return]() As String
    
    '''<remarks/>
    Public Sub New()
        ' A String array flattened like the editalED arrays: each string becomes its own return
        ' element, so a two-line result yields two return elements.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal [return]() As String)
        ' Takes the full string array.
        MyBase.New
        ' Shares the array reference without copying it.
        Me.return = [return]
    End Sub
End Class

'''<remarks/>
<Global.System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Partial Public Class listaProcessosEdital1
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg0 As tipoDocumentoED
    
    '''<remarks/>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/", Order:=1),  _
     Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public arg1 As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' Boolean is a value type, so this empty form leaves arg1 False. With no matching
        ' Specified member here, the serializer writes it as false rather than leaving the element
        ' out.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal arg0 As tipoDocumentoED, ByVal arg1 As Boolean)
        ' Takes a tipoDocumentoED and a flag, in that Order.
        MyBase.New
        ' First part: the document type, written as arg0.
        Me.arg0 = arg0
        ' Second part: the flag, always present in the body as arg1.
        Me.arg1 = arg1
    End Sub
End Class
End Namespace
