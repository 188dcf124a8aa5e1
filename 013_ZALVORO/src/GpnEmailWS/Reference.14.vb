' Defines the request and response messages for a remote e-mail service and a WCF client that
' calls it. adicionaAnexosEmail is an XML-serializable pair of an emailED and a pdfED that
' notifies listeners whenever either property is set. Each class ending in 1 is a wrapped message
' contract for one request or response. GpnEmailRNImplClient offers two members per operation: a
' typed overload that packs its arguments into a request contract, and an interface member that
' passes that contract to the ClientBase channel. Each typed overload reaches the interface member
' through a cast, then reads the response's return member if the operation has one.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEmailWS
    
    ''' <summary>
    ''' XML-serializable type with the same two element names that adicionaAnexosEmail1 carries,
    ''' written unqualified in the order set by Order: arg0 first, then arg1. Each setter stores the
    ''' value and then raises PropertyChanged with the property name. There is no check for an
    ''' unchanged value, so assigning the same object again still raises the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Class adicionaAnexosEmail
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until arg0 is set. The element is not marked nullable, so XmlSerializer
        ''' writes no arg0 element while this is Nothing.
        ''' </summary>
        Private arg0Field As emailED
        
        Private arg1Field As pdfED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As emailED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the store, so a handler that reads arg0 sees the new value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As pdfED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before the test means that a handler removed on
            ' another thread between the test and the call cannot leave a Nothing to invoke.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' The sender is this instance, and the argument carries the exact string the
                ' setter passed. It must match the property name for data bindings to react.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionaAnexosEmail", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionaAnexosEmail1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As emailED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As pdfED
        
        '''<remarks/>
        Public Sub New()
            ' The contract is wrapped, so arg0 and arg1 travel inside a single adicionaAnexosEmail
            ' element in the service namespace, arg0 first (Order 0) and then arg1. The 1 suffix
            ' keeps this class apart from the serializable adicionaAnexosEmail type above, which
            ' uses the same element names. The serializer uses this constructor when reading a
            ' message; both members stay Nothing until assigned.
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As emailED, ByVal arg1 As pdfED)
            MyBase.New()
            ' Both arguments are stored as given with no check, so Nothing is accepted here.
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionaAnexosEmailResponse", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionaAnexosEmailResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As emailED
        
        '''<remarks/>
        Public Sub New()
            ' Reads the adicionaAnexosEmailResponse wrapper. [return] is bracketed because Return
            ' is a VB keyword, and it holds the emailED the service sends back.
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As emailED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviarEmailPorTipo", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class enviarEmailPorTipo1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As emailPesqED
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As emailPesqED)
            ' Carries one emailPesqED inside the enviarEmailPorTipo wrapper; no check is made, so
            ' Nothing is accepted.
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviarEmailPorTipoResponse", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class enviarEmailPorTipoResponse1
        
        '''<remarks/>
        Public Sub New()
            ' This contract declares no body members, so the reply is only the empty wrapper
            ' element and the caller learns nothing beyond completion.
            MyBase.New()
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviarEmail", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class enviarEmail1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As emailED
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As emailED)
            ' Carries one emailED inside the enviarEmail wrapper; same shape as
            ' enviarEmailPorTipo1 but with a different argument type.
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviarEmailResponse", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class enviarEmailResponse1
        
        '''<remarks/>
        Public Sub New()
            ' Like enviarEmailPorTipoResponse1, this response has no body members.
            MyBase.New()
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEmailCredenciadoKGID200", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEmailCredenciadoKGID2001
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As emailPesqED
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As emailPesqED)
            ' The request shape matches enviarEmailPorTipo1 and carregarEmail1: one emailPesqED.
            ' Only the wrapper name tells the operations apart on the wire.
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEmailCredenciadoKGID200Response", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEmailCredenciadoKGID200Response1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As String
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As String)
            ' Unlike the other responses, this one returns a String. It stays Nothing if the reply
            ' carries no return element.
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="carregarEmail", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class carregarEmail1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As emailPesqED
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As emailPesqED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="carregarEmailResponse", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class carregarEmailResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As emailED
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As emailED)
            ' Holds the emailED found for the emailPesqED sent in carregarEmail1.
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnEmailRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnEmailWS.GpnEmailRNImpl)
        Implements GpnEmailWS.GpnEmailRNImpl
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint for the GpnEmailRNImpl contract from the application
            ' configuration. ClientBase throws at construction if no suitable endpoint element is
            ' found.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Uses the endpoint element with this name from configuration, including its binding
            ' and address.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the binding of the named endpoint but sends to remoteAddress instead of the
            ' configured address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Reads no configuration: the caller supplies both the binding and the address.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function adicionaAnexosEmail(ByVal request As GpnEmailWS.adicionaAnexosEmail1) As GpnEmailWS.adicionaAnexosEmailResponse1 Implements GpnEmailWS.GpnEmailRNImpl.adicionaAnexosEmail
            ' Passes the request contract to ClientBase.Channel, which serializes it, sends it and
            ' waits for the reply. Service faults and communication errors surface as exceptions
            ' from this call.
            Return MyBase.Channel.adicionaAnexosEmail(request)
        End Function
        
        '''<remarks/>
        Public Function adicionaAnexosEmail(ByVal arg0 As emailED, ByVal arg1 As pdfED) As emailED
            ' This overload shares its name with the interface member but takes the raw arguments.
            ' It builds the wrapped request itself.
            Dim inValue As GpnEmailWS.adicionaAnexosEmail1 = New GpnEmailWS.adicionaAnexosEmail1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast dispatches through the Implements mapping to the contract-taking member,
            ' not back into this overload.
            Dim retVal As GpnEmailWS.adicionaAnexosEmailResponse1 = CType(Me,GpnEmailWS.GpnEmailRNImpl).adicionaAnexosEmail(inValue)
            ' Returns the emailED from the reply without checking it, so the caller must handle
            ' Nothing.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnEmailWS_GpnEmailRNImpl_enviarEmailPorTipo(ByVal request As GpnEmailWS.enviarEmailPorTipo1) As GpnEmailWS.enviarEmailPorTipoResponse1 Implements GpnEmailWS.GpnEmailRNImpl.enviarEmailPorTipo
            Return MyBase.Channel.enviarEmailPorTipo(request)
        End Function
        
        '''<remarks/>
        Public Sub enviarEmailPorTipo(ByVal arg0 As emailPesqED)
            Dim inValue As GpnEmailWS.enviarEmailPorTipo1 = New GpnEmailWS.enviarEmailPorTipo1()
            inValue.arg0 = arg0
            ' The cast is required because the interface's enviarEmailPorTipo maps to the
            ' differently named member above. Calling enviarEmailPorTipo on Me would resolve to
            ' this Sub, which takes an emailPesqED. The response has no members, so retVal is only
            ' proof that the call completed without an exception.
            Dim retVal As GpnEmailWS.enviarEmailPorTipoResponse1 = CType(Me,GpnEmailWS.GpnEmailRNImpl).enviarEmailPorTipo(inValue)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnEmailWS_GpnEmailRNImpl_enviarEmail(ByVal request As GpnEmailWS.enviarEmail1) As GpnEmailWS.enviarEmailResponse1 Implements GpnEmailWS.GpnEmailRNImpl.enviarEmail
            Return MyBase.Channel.enviarEmail(request)
        End Function
        
        '''<remarks/>
        Public Sub enviarEmail(ByVal arg0 As emailED)
            Dim inValue As GpnEmailWS.enviarEmail1 = New GpnEmailWS.enviarEmail1()
            inValue.arg0 = arg0
            ' Same routing as enviarEmailPorTipo. Nothing is read from the empty response.
            Dim retVal As GpnEmailWS.enviarEmailResponse1 = CType(Me,GpnEmailWS.GpnEmailRNImpl).enviarEmail(inValue)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnEmailWS_GpnEmailRNImpl_consultaEmailCredenciadoKGID200(ByVal request As GpnEmailWS.consultaEmailCredenciadoKGID2001) As GpnEmailWS.consultaEmailCredenciadoKGID200Response1 Implements GpnEmailWS.GpnEmailRNImpl.consultaEmailCredenciadoKGID200
            Return MyBase.Channel.consultaEmailCredenciadoKGID200(request)
        End Function
        
        '''<remarks/>
        Public Function consultaEmailCredenciadoKGID200(ByVal arg0 As emailPesqED) As String
            Dim inValue As GpnEmailWS.consultaEmailCredenciadoKGID2001 = New GpnEmailWS.consultaEmailCredenciadoKGID2001()
            inValue.arg0 = arg0
            ' Routed through the interface cast for the same reason as the other renamed members.
            Dim retVal As GpnEmailWS.consultaEmailCredenciadoKGID200Response1 = CType(Me,GpnEmailWS.GpnEmailRNImpl).consultaEmailCredenciadoKGID200(inValue)
            ' Returns the String from the reply; Nothing if the element was absent.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnEmailWS_GpnEmailRNImpl_carregarEmail(ByVal request As GpnEmailWS.carregarEmail1) As GpnEmailWS.carregarEmailResponse1 Implements GpnEmailWS.GpnEmailRNImpl.carregarEmail
            Return MyBase.Channel.carregarEmail(request)
        End Function
        
        '''<remarks/>
        Public Function carregarEmail(ByVal arg0 As emailPesqED) As emailED
            Dim inValue As GpnEmailWS.carregarEmail1 = New GpnEmailWS.carregarEmail1()
            inValue.arg0 = arg0
            ' The reply's emailED is returned as is, so Nothing reaches the caller unchanged.
            Dim retVal As GpnEmailWS.carregarEmailResponse1 = CType(Me,GpnEmailWS.GpnEmailRNImpl).carregarEmail(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
