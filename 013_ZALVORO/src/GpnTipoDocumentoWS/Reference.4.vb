' Describes the request and response messages a WCF client sends to and receives from a SOAP
' service, all serialized through XmlSerializer. The data-holder types keep one tipoDocumentoED
' behind a property and raise PropertyChanged on every set. The message-contract types are plain
' field holders, one per operation direction. For a call, the request contract is written as a
' single element named by its WrapperName, holding arg0 (or arg0 then arg1) in member Order. The
' reply is read back into the matching response contract, whose [return] holds either one value or
' a flattened array. No instance shares state with another, so the only ordering rule is that each
' member's Order sets its position in the XML sequence.
Option Strict Off
Option Explicit On

Imports System

Namespace GpnTipoDocumentoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class listaTodosTipoDocumentoEdital
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until a caller or the deserializer assigns it,
        ''' and it holds whatever the setter last received.
        ''' </summary>
        Private arg0Field As tipoDocumentoED
        
        ''' <summary>
        ''' Unqualified writes the element as plain arg0 without a namespace prefix, and Order 0
        ''' puts it first in the type's sequence. XmlSerializer rejects a type where some element
        ''' members carry Order and others do not, so any member added here needs its own Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before notifying, so a handler that reads arg0 inside the
                ' event already sees the new value.
                Me.arg0Field = value
                ' Fires on every assignment, including reassigning the same reference. When
                ' XmlSerializer fills a freshly created instance, nobody can have subscribed yet,
                ' so nothing observes those sets.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so code in other parts of this partial class or in derived classes can notify
        ''' for properties they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot leave the invocation pointing at Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds tighter than Not in VB, so this reads as "the copy is not Nothing". With no
            ' subscribers the method returns without doing anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' Subscribed handlers run one after another with this instance as sender. An
                ' exception in one handler propagates back into the property setter and skips the
                ' handlers after it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class listaTipoDocumentoEdital
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as the previous type: a single tipoDocumentoED published under the element
        ''' arg0.
        ''' </summary>
        Private arg0Field As tipoDocumentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The string must match the property name exactly, because listeners compare it by
                ' name. Renaming arg0 without changing this literal silently stops their updates.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class desativaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' desativaResponse declares no properties, so this event only satisfies
        ''' INotifyPropertyChanged and the type serializes as an empty element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other data types, so a property added to this partial class can
        ''' notify the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class desativa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single tipoDocumentoED sent under arg0, the same element the desativa1
        ''' contract puts inside its desativa wrapper.
        ''' </summary>
        Private arg0Field As tipoDocumentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' As with the other setters, renaming the property requires changing this literal
                ' too.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaTipoDocumentoEdital", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class listaTipoDocumentoEdital1
        
        ''' <summary>
        ''' The XML name comes from WrapperName, not from the class name ending in 1. With IsWrapped
        ''' true, this public field becomes the arg0 child of a listaTipoDocumentoEdital element.
        ''' Being a field, it raises no change notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance before
        ''' filling arg0 from incoming XML. Removing it breaks deserialization of this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a request in one expression. Nothing checks the argument, so passing Nothing is
        ''' accepted and arg0 simply stays empty.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaTipoDocumentoEditalResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class listaTipoDocumentoEditalResponse
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each item becomes its own sibling return element,
        ''' with no enclosing array element. A reply with two items yields two return elements and
        ''' an array of length 2. Sending Nothing or an empty array both produce no return elements,
        ''' so the receiver cannot tell the two apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given. Later changes to the caller's array elements show
        ''' up here, since no copy is made.
        ''' </summary>
        Public Sub New(ByVal [return]() As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaTodosTipoDocumentoEdital", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class listaTodosTipoDocumentoEdital1
        
        ''' <summary>
        ''' Wrapped as listaTodosTipoDocumentoEdital, the same element name as the data type of that
        ''' name. Only the class name differs, by the trailing 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Request constructor: sets arg0 and leaves the wrapper name to the MessageContract
        ''' attribute.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaTodosTipoDocumentoEditalResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class listaTodosTipoDocumentoEditalResponse
        
        ''' <summary>
        ''' Flattened in the same way as the earlier list responses. A reply listing three items
        ''' holds three return elements, and this array has length 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="desativa", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class desativa1
        
        ''' <summary>
        ''' Single body member, written inside a desativa wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="desativaResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class desativaResponse1
        
        ''' <summary>
        ''' No body members, so the reply is an empty desativaResponse wrapper and this type carries
        ''' no data back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaTipoDocumentoEditalDetJud", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class listaTipoDocumentoEditalDetJud1
        
        ''' <summary>
        ''' Carries one tipoDocumentoED as arg0 inside a listaTipoDocumentoEditalDetJud wrapper
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaTipoDocumentoEditalDetJudResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class listaTipoDocumentoEditalDetJudResponse
        
        ''' <summary>
        ''' Flattened array of repeated return elements, like the other list-style responses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inclui", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class inclui1
        
        ''' <summary>
        ''' The inclui request wraps one tipoDocumentoED as arg0, like the other single-argument
        ''' requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="incluiResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class incluiResponse1
        
        ''' <summary>
        ''' A single value, not an array, so at most one return element maps here. Without an
        ''' explicit name the element is still called return, because the field name is used; the
        ''' brackets only escape the VB keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single returned value. Nothing is accepted unchecked.
        ''' </summary>
        Public Sub New(ByVal [return] As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="altera", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class altera1
        
        ''' <summary>
        ''' The altera request has the same body layout as inclui1: one tipoDocumentoED under arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="alteraResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class alteraResponse1
        
        ''' <summary>
        ''' Single tipoDocumentoED result, read from one return element inside alteraResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaSimples", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimples1
        
        ''' <summary>
        ''' The consultaSimples request sends one tipoDocumentoED as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Single return value; if the reply has no return element, the field stays Nothing from
        ''' the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="associarTexto", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class associarTexto1
        
        ''' <summary>
        ''' Unlike the other requests, the argument type here is textoED rather than
        ''' tipoDocumentoED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As textoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="associarTextoResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class associarTextoResponse1
        
        ''' <summary>
        ''' The result type is textoTipoDocED, distinct from both the request's textoED and the
        ''' tipoDocumentoED used elsewhere.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoTipoDocED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As textoTipoDocED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="lista", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class lista1
        
        ''' <summary>
        ''' The only contract with two body members. Order 0 and Order 1 fix the sequence as arg0
        ''' then arg1 inside the lista wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDocumentoED
        
        ''' <summary>
        ''' Must keep Order 1. Giving it Order 0 or removing Order would clash with arg0's
        ''' sequencing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members in parameter order. Either may be Nothing, since neither is checked.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoDocumentoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaResponse", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Partial Public Class listaResponse
        
        ''' <summary>
        ''' Here the class name matches its WrapperName with no numeric suffix. Like the other list
        ''' responses, the result arrives as flattened return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given array reference. An empty array and Nothing serialize identically, as no
        ''' return elements.
        ''' </summary>
        Public Sub New(ByVal [return]() As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
