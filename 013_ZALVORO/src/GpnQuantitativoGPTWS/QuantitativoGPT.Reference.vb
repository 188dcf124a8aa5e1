' Describes the request and response payloads exchanged with one SOAP service as XML, all in the
' same XML namespace. Classes whose property setters raise PropertyChanged are the data shapes the
' XML serializer reads and writes. The classes made only of public fields are message contracts:
' each wraps a call's arguments or its result in a body element named by WrapperName. So a call
' such as consultaSimples goes out through consultaSimples1 carrying a quantitativoGPTED in arg0,
' and comes back through consultaSimplesResponse1 carrying another in its return field. Option
' Strict Off allows late binding and implicit narrowing conversions anywhere in this file.
Option Strict Off
Option Explicit On

Imports System

Namespace GpnQuantitativoGPTWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Partial Public Class geraRelatorioProcessosInstaurados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request shape with two parts, a quantitativoGPTPesqED and a propriedadesLista.
        ''' listaProcessosInstaurados declares the same two fields with the same types, but the two
        ''' are separate classes, so a change to one does not carry over to the other.
        ''' </summary>
        Private arg0Field As quantitativoGPTPesqED
        
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order fixes where each element appears in the XML, arg0 before arg1, so renumbering
        ''' changes the wire format. Unqualified writes the child element names without a namespace
        ''' prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As quantitativoGPTPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The setter has no equality check, so every assignment raises PropertyChanged,
                ' even one that stores the same value or one made by the serializer while reading
                ' XML.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the property name as a string, so a handler that filters by name must
        ''' use the exact names passed to RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' In VB, RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' without checking for subscribers first.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a sort list plus two integers. The same instance type is used as arg1 in every
        ''' request that takes a second argument in this file.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' The element name and attribute sit directly on an array, with no array wrapper. Each
        ''' item is therefore written as a repeated sibling ordenacao element. With two ordem items,
        ''' for example, the output is two ordenacao elements, each holding crescente and then
        ''' propriedade. IsNullable writes a Nothing item as a nil element instead of dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' Assigning an array stores a reference to the caller's array. Later changes to
                ' its items or slots do not go through this setter and raise no event.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer is a value type with no companion Specified flag, so this element is always
        ''' written. An instance whose primeiro and quantidade were never set sends both as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                ' Raises the event after the store, so a handler that reads primeiro back sees the
                ' new value.
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Partial Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean defaults to False and is always written. Leaving crescente unset is
        ''' indistinguishable on the wire from setting it to False.
        ''' </summary>
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' IsNullable is not set here, so a Nothing propriedade is left out of the XML entirely
        ''' rather than written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                ' Stores the string reference as given; an empty string is written as an empty
                ' element, unlike Nothing, which writes no element.
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Partial Public Class geraRelatorioProcessosInstauradosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Response shape for the report request: a single pdfED under the element named return.
        ''' </summary>
        Private returnField As pdfED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The brackets only escape the VB keyword, so the property's name is return. That
                ' is the exact name handlers receive.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listaProcessosInstaurados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as geraRelatorioProcessosInstaurados: a quantitativoGPTPesqED plus list
        ''' properties, in the same element order.
        ''' </summary>
        Private arg0Field As quantitativoGPTPesqED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As quantitativoGPTPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Partial Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Differs from listaProcessosInstaurados in its first argument, which is quantitativoGPTED
        ''' rather than quantitativoGPTPesqED. Swapping the two types would change which schema type
        ''' the service receives.
        ''' </summary>
        Private arg0Field As quantitativoGPTED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As quantitativoGPTED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries one quantitativoGPTED result under the element return. It mirrors the field
        ''' inside consultaSimplesResponse1.
        ''' </summary>
        Private returnField As quantitativoGPTED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As quantitativoGPTED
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only request shape here with just one argument and no list properties.
        ''' </summary>
        Private arg0Field As quantitativoGPTED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As quantitativoGPTED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' As in the other classes, the new reference is stored before the event is raised.
                ' The event carries only the name, not the old or new value.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class consultaSimples1
        
        ''' <summary>
        ''' IsWrapped with WrapperName consultaSimples puts arg0 inside a body element named
        ''' consultaSimples. The XML name can therefore match the data class of that name even
        ''' though this class needs a different VB name. Fields here are plain public fields, so
        ''' changing them raises no notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As quantitativoGPTED
        
        ''' <summary>
        ''' The parameterless constructor lets the message formatter create an instance and then
        ''' fill arg0 from the incoming body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Gives callers a one-step way to build the message. It stores the reference passed in as
        ''' is, including Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As quantitativoGPTED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Wraps the result in a consultaSimplesResponse element. The single return member carries
        ''' one quantitativoGPTED, not an array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As quantitativoGPTED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The bracketed parameter name is needed because return is a VB keyword. Me.[return] is
        ''' the field and the bare [return] is the argument.
        ''' </summary>
        Public Sub New(ByVal [return] As quantitativoGPTED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class lista1
        
        ''' <summary>
        ''' Order 0 and 1 place arg0 ahead of arg1 inside the lista wrapper. Changing either value
        ''' reorders the body the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As quantitativoGPTED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members in one step; either may be Nothing, and nothing here checks them.
        ''' </summary>
        Public Sub New(ByVal arg0 As quantitativoGPTED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class listaResponse
        
        ''' <summary>
        ''' The explicit element name with an array and no array wrapper writes each result as a
        ''' sibling return element directly inside listaResponse. Three results, for example, give
        ''' three return elements in a row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As quantitativoGPTED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than copying it, so later edits to that array
        ''' show up in this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As quantitativoGPTED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosInstaurados", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class listaProcessosInstaurados1
        
        ''' <summary>
        ''' Carries the same two arguments as geraRelatorioProcessosInstaurados1, but under the
        ''' wrapper element listaProcessosInstaurados. The wrapper name alone tells the two calls
        ''' apart on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As quantitativoGPTPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As quantitativoGPTPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosInstauradosResponse", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class listaProcessosInstauradosResponse
        
        ''' <summary>
        ''' Returns an array of quantitativoGPTPesqED, the same type as this call's first argument.
        ''' Each item is written as a repeated return element with no enclosing array element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As quantitativoGPTPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As quantitativoGPTPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatorioProcessosInstaurados", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class geraRelatorioProcessosInstaurados1
        
        ''' <summary>
        ''' The request side of the report call, with arguments of the same types and order as
        ''' listaProcessosInstaurados1. Its response, unlike that call's, is a single pdfED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As quantitativoGPTPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored without validation; the service receives whatever references
        ''' are set here.
        ''' </summary>
        Public Sub New(ByVal arg0 As quantitativoGPTPesqED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatorioProcessosInstauradosResponse", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class geraRelatorioProcessosInstauradosResponse1
        
        ''' <summary>
        ''' No explicit element name is given, so the serializer takes it from the field name
        ''' return. Renaming the field would change the XML element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the response around one pdfED; the same keyword-escaping rule applies to the
        ''' parameter and field names.
        ''' </summary>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRequerimentosRecGPT", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Partial Class listaRequerimentosRecGPT1
        
        ''' <summary>
        ''' The only wrapper here with a single argument of type quantitativoGPTPesqED and no list
        ''' properties; its body element is listaRequerimentosRecGPT.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As quantitativoGPTPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 from the argument; the parameterless constructor leaves it Nothing until
        ''' assigned.
        ''' </summary>
        Public Sub New(ByVal arg0 As quantitativoGPTPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
