' Defines the message shapes a WCF client exchanges with a stored-document service. Each Request
' class is a wrapped message contract: the wrapper element carries the operation name, and its
' public arg fields become unqualified child elements in the order their Order values set. A
' caller builds a request in one of two ways and then passes it to the client proxy. It can use
' the empty constructor and assign the fields, or use the constructor whose parameters follow that
' same order. The two geraRelatoriosEmLote response types have different roles: one is an
' XML-serializable type with change notification, and the other is a message contract whose
' wrapper declares no body members.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ServiceModel

Namespace GpnDocumentoArmazenadoWS
   
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://storeddocs.example/")>  _
    Public Class geraRelatoriosEmLoteResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Subscribers attached here are called only from RaisePropertyChanged. VB keeps the
        ''' delegate list in the hidden field PropertyChangedEvent, which that method reads
        ''' directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notifies subscribers that the named property changed. The name is passed through
        ''' unchecked, so it must match a property name exactly for data binding to react to it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local first so that a handler removed on another
            ' thread between the check and the call cannot make the call throw a
            ' NullReferenceException.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' When nobody has subscribed, the delegate is Nothing and the method does nothing.
            If (Not (handler) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread, in subscription order, before
                ' this method returns. The sender they receive is this instance.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRGPNInfracaoEDPorCodProcessoPenalidade", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class listaRGPNInfracaoEDPorCodProcessoPenalidadeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 Nothing, so the message layer or a caller can create the request first and
        ''' assign the public field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required because the parameter shadows the field of the same name inside the
        ''' constructor; without it the assignment would write the parameter to itself.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEditalProcessoNaoArmazenado", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class geraEditalProcessoNaoArmazenadoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Leaves arg0 Nothing and arg1 False, the Boolean default. Because arg1 is a value type
        ''' with no matching Specified member, a request built this way still sends an explicit
        ''' false element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values, so arg0 (Order 0) is written before arg1
        ''' (Order 1) inside the geraEditalProcessoNaoArmazenado wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEditalProcessoNaoArmazenado2Via", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class geraEditalProcessoNaoArmazenado2ViaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Boolean
        
        ''' <summary>
        ''' Both flags start False. arg1 and arg2 share a type, so swapping them at a call site
        ''' still compiles and silently sends the wrong values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The mapping is positional: arg0, arg1 and arg2 fill Order 0, 1 and 2. For example,
        ''' New(x, True, False) writes the x element, then true, then false, in that order.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean, ByVal arg2 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraPreviewDocumentoArmazenado", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class geraPreviewDocumentoArmazenadoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' arg0 is the only body member, so the wrapper element holds at most this one child.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Has the same single-member shape as obtemPreviewEditalGeradoRequest further down, but
        ''' the member type here is andamentoProcessoED rather than editalED.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenadoPorEdital", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class obtemDocumentoArmazenadoPorEditalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' arg0 is an editalED here. The event-based lookup below has the same two-member layout,
        ''' and the member type is what sets this one apart.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Writes the editalED element first and the Boolean element second, following the Order
        ''' values.
        ''' </summary>
        Public Sub New(ByVal arg0 As editalED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenadoPorEvento", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class obtemDocumentoArmazenadoPorEventoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Matches the layout of the editalED-based lookup above except for arg0's type. The
        ''' wrapper name obtemDocumentoArmazenadoPorEvento is what distinguishes the two messages on
        ''' the wire.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenado", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class obtemDocumentoArmazenadoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As documentoArmazenadoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Starts from a documentoArmazenadoED directly, unlike the two lookups above, which start
        ''' from an editalED or an andamentoProcessoED.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean follows the document element, as in the other two-member requests in this
        ''' file.
        ''' </summary>
        Public Sub New(ByVal arg0 As documentoArmazenadoED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemPreviewEditalGerado", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class obtemPreviewEditalGeradoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a single editalED in an obtemPreviewEditalGerado element.
        ''' </summary>
        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraDocumentoNaoArmazenado", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class geraDocumentoNaoArmazenadoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Same member types and order as geraEditalProcessoNaoArmazenadoRequest; only the wrapper
        ''' name geraDocumentoNaoArmazenado differs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaImpressaoDocumentoArmazenado", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class confirmaImpressaoDocumentoArmazenadoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As documentoArmazenadoED
        
        ''' <summary>
        ''' Carries only the stored document, with no Boolean flag.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As documentoArmazenadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaNotificacaoEntregaCNH", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class pesquisaNotificacaoEntregaCNHRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notificacaoEntregaCnhED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' This is the only request in this file whose second body member is a propriedadesLista
        ''' object rather than a Boolean, so this constructor leaves both members Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' arg0 fills Order 0 and arg1 fills Order 1.
        ''' </summary>
        Public Sub New(ByVal arg0 As notificacaoEntregaCnhED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lancaNotificacao48Horas", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class lancaNotificacao48HorasRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As notificacaoEntregaCnhED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' arg0 is an array whose XmlElementAttribute names each item arg0. The items are therefore
        ''' written as repeated sibling arg0 elements with no enclosing array element, and a Nothing
        ''' or empty array writes none.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so the field holds the same array object the caller passed.
        ''' Changing its items before the call changes what is sent.
        ''' </summary>
        Public Sub New(ByVal arg0() As notificacaoEntregaCnhED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDocEct", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class listaDocEctRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As docEctED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a single docEctED in a listaDocEct element.
        ''' </summary>
        Public Sub New(ByVal arg0 As docEctED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatoriosEmLote", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class geraRelatoriosEmLoteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://storeddocs.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As andamentoProcessoED
        
        ''' <summary>
        ''' Like lancaNotificacao48HorasRequest, arg0 is written as one arg0 element per item, in
        ''' array order. This request carries no flag after it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array object itself; a later change to its items affects what is
        ''' sent.
        ''' </summary>
        Public Sub New(ByVal arg0() As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRelatoriosEmLoteResponse", WrapperNamespace:="http://storeddocs.example/", IsWrapped:=true)>  _
    Public Class geraRelatoriosEmLoteResponse1
        
        ''' <summary>
        ''' Matches the reply wrapper geraRelatoriosEmLoteResponse but declares no body members, so
        ''' it exposes no data. The 1 suffix keeps it apart from the XML type class of the same name
        ''' in this namespace.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
