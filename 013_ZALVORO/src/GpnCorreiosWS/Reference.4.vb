' A client proxy for a SOAP service, with one message class per request and reply and one client
' class that sends them over a ClientBase channel. For each operation the client's public
' convenience method copies plain arguments into a request wrapper and calls the matching
' interface member on Me. That member passes the wrapper to the channel and returns the reply
' wrapper, and the convenience method either discards it or returns its single return member.
' Wrapper members carry Order values that fix the sequence of child elements in the message body.
' The one class without a numeric suffix is an XML-serializable data type with change
' notification; the client does not use it.
Namespace GpnCorreiosWS
    
    ''' <summary>
    ''' A plain XML-serialized type, not a message contract: its single arg0 element is written
    ''' unqualified and first, and every assignment through the property notifies PropertyChanged
    ''' listeners.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/")>  _
    Public Class recebeArquivoEnviadoPelosCorreios
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0; stays Nothing until the property setter runs, since no
        ''' constructor assigns it.
        ''' </summary>
        Private arg0Field As eventoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads arg0
                ' already sees the new value. The event fires on every assignment, even when the
                ' same reference is assigned again.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Visual Basic's RaiseEvent does nothing when no handler is attached, so setting arg0
            ' on an object nobody listens to is harmless.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped makes the body a single element named by WrapperName, with the members below as
    ''' its children; this is the request wrapper the client sends for the operation of the same
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recebeArquivoEnviadoPelosCorreios", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recebeArquivoEnviadoPelosCorreios1
        
        ''' <summary>
        ''' Unqualified form writes the child element without the namespace prefix; Order 0 makes it
        ''' the first child of the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As eventoED
        
        ''' <summary>
        ''' Leaves arg0 Nothing; the client builds the wrapper this way and then sets arg0 itself.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As eventoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' A reply wrapper with no members: the operation returns nothing, so the client only checks
    ''' that a reply arrives and throws it away.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recebeArquivoEnviadoPelosCorreiosResponse", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recebeArquivoEnviadoPelosCorreiosResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for an operation with two arguments; Order 0 and Order 1 put arg0 before
    ''' arg1 in the body, so swapping the Order values changes the message format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaDiretorioGPN", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaDiretorioGPN1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As eventoED
        
        ''' <summary>
        ''' A plain string sent as the second child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As eventoED, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other reply wrappers, this one carries data: a string array that the client hands
    ''' back to its caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaDiretorioGPNResponse", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaDiretorioGPNResponse
        
        ''' <summary>
        ''' The brackets let the Visual Basic keyword serve as a member name. XmlElementAttribute on
        ''' an array writes each item as its own return element instead of nesting them in a list
        ''' element, so three strings become three return siblings in the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as given; elements are not copied.
        ''' </summary>
        Public Sub New(ByVal [return]() As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request wrapper whose argument is correiosED rather than eventoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reprocessamentoArquivoEnviadoPelosCorreios", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class reprocessamentoArquivoEnviadoPelosCorreios1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As correiosED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As correiosED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper; the operation returns nothing to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reprocessamentoArquivoEnviadoPelosCorreiosResponse", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class reprocessamentoArquivoEnviadoPelosCorreiosResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper pairing an eventoED (first child) with a batchED (second child).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="processaRetornoGID", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class processaRetornoGID1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As eventoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As batchED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As eventoED, ByVal arg1 As batchED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper for processaRetornoGID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="processaRetornoGIDResponse", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class processaRetornoGIDResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper pairing an eventoED with one informacaoPostalED, in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraArquivoDeEnvioParaOsCorreios", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraArquivoDeEnvioParaOsCorreios1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As eventoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As informacaoPostalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As eventoED, ByVal arg1 As informacaoPostalED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper for geraArquivoDeEnvioParaOsCorreios.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraArquivoDeEnvioParaOsCorreiosResponse", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraArquivoDeEnvioParaOsCorreiosResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request wrapper that carries an array argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRegistroTotalPostagemPorArquivo", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraRegistroTotalPostagemPorArquivo1
        
        ''' <summary>
        ''' The explicit element name "arg0" on an array repeats the element once per item: an array
        ''' of three informacaoPostalED values becomes three sibling arg0 elements, followed by one
        ''' arg1 element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0() As informacaoPostalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As sessionED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As informacaoPostalED, ByVal arg1 As sessionED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the only operation here that returns a composite result, a single
    ''' totalPostagemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraRegistroTotalPostagemPorArquivoResponse", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraRegistroTotalPostagemPorArquivoResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As totalPostagemED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As totalPostagemED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits channel creation and lifetime from ClientBase and implements the service interface,
    ''' so each operation can be called with a wrapper object or with plain arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnCorreiosRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl)
        Implements ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl
        
        ''' <summary>
        ''' Takes binding and address from the application configuration's client endpoint for this
        ''' contract; ClientBase throws when no matching endpoint is configured, or when several
        ''' match.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses a configured endpoint by its name when the configuration holds more than one for
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration but replaces its address with the given string, which
        ''' ClientBase parses as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Configures the client entirely in code, with no configuration file entry.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Visual Basic members without an access modifier are Public, so this wrapper-level method
        ''' is callable from outside; EditorBrowsable Advanced only hides it from default
        ''' IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnCorreiosWS_GpnCorreiosRNImpl_recebeArquivoEnviadoPelosCorreios(ByVal request As ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios1) As ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse1 Implements ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl.recebeArquivoEnviadoPelosCorreios
            ' Reading Channel makes ClientBase create the channel, which then stays with this
            ' client instance, so later calls reuse it.
            Return MyBase.Channel.recebeArquivoEnviadoPelosCorreios(request)
        End Function
        
        Public Sub recebeArquivoEnviadoPelosCorreios(ByVal arg0 As eventoED)
            ' Builds the request wrapper with the parameterless constructor and then fills its
            ' single member.
            Dim inValue As ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios1 = New ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios1()
            inValue.arg0 = arg0
            ' The cast sends the call through the interface member above rather than straight to
            ' the channel. The empty reply is discarded, so a failed call shows up only as an
            ' exception thrown here.
            Dim retVal As ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse1 = CType(Me,ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl).recebeArquivoEnviadoPelosCorreios(inValue)
        End Sub
        
        ''' <summary>
        ''' Shares its name with the public convenience method below; the two are told apart by
        ''' their parameter lists (one wrapper versus an eventoED and a string).
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function verificaDiretorioGPN(ByVal request As ZALVORO.GpnCorreiosWS.verificaDiretorioGPN1) As ZALVORO.GpnCorreiosWS.verificaDiretorioGPNResponse Implements ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl.verificaDiretorioGPN
            Return MyBase.Channel.verificaDiretorioGPN(request)
        End Function
        
        ''' <summary>
        ''' Returns the string array taken from the reply wrapper; no copy is made.
        ''' </summary>
        Public Function verificaDiretorioGPN(ByVal arg0 As eventoED, ByVal arg1 As String) As String()
            Dim inValue As ZALVORO.GpnCorreiosWS.verificaDiretorioGPN1 = New ZALVORO.GpnCorreiosWS.verificaDiretorioGPN1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Dispatches through the interface member, which forwards the wrapper to the channel
            ' and returns the deserialized reply wrapper.
            Dim retVal As ZALVORO.GpnCorreiosWS.verificaDiretorioGPNResponse = CType(Me,ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl).verificaDiretorioGPN(inValue)
            ' Unwraps the reply so that callers never deal with verificaDiretorioGPNResponse
            ' themselves.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Implements the interface's reprocessing operation under a prefixed name, and is public
        ''' for the same reason as the other wrapper-level methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnCorreiosWS_GpnCorreiosRNImpl_reprocessamentoArquivoEnviadoPelosCorreios(ByVal request As ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios1) As ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse1 Implements ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl.reprocessamentoArquivoEnviadoPelosCorreios
            Return MyBase.Channel.reprocessamentoArquivoEnviadoPelosCorreios(request)
        End Function
        
        ''' <summary>
        ''' Sends a single correiosED; there is no result, and failures surface as exceptions.
        ''' </summary>
        Public Sub reprocessamentoArquivoEnviadoPelosCorreios(ByVal arg0 As correiosED)
            Dim inValue As ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios1 = New ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios1()
            inValue.arg0 = arg0
            ' The reply wrapper has no members, so retVal carries nothing further to read.
            Dim retVal As ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse1 = CType(Me,ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl).reprocessamentoArquivoEnviadoPelosCorreios(inValue)
        End Sub
        
        ''' <summary>
        ''' Wrapper-level form of processaRetornoGID, overloaded by parameter type with the public
        ''' Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function processaRetornoGID(ByVal request As ZALVORO.GpnCorreiosWS.processaRetornoGID1) As ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse1 Implements ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl.processaRetornoGID
            Return MyBase.Channel.processaRetornoGID(request)
        End Function
        
        ''' <summary>
        ''' Both arguments go into one request wrapper, eventoED first and batchED second, matching
        ''' their Order values.
        ''' </summary>
        Public Sub processaRetornoGID(ByVal arg0 As eventoED, ByVal arg1 As batchED)
            Dim inValue As ZALVORO.GpnCorreiosWS.processaRetornoGID1 = New ZALVORO.GpnCorreiosWS.processaRetornoGID1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Dispatches through the interface and discards the empty reply.
            Dim retVal As ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse1 = CType(Me,ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl).processaRetornoGID(inValue)
        End Sub
        
        ''' <summary>
        ''' Wrapper-level form of geraArquivoDeEnvioParaOsCorreios; it hands the request to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function geraArquivoDeEnvioParaOsCorreios(ByVal request As ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios1) As ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse1 Implements ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl.geraArquivoDeEnvioParaOsCorreios
            Return MyBase.Channel.geraArquivoDeEnvioParaOsCorreios(request)
        End Function
        
        ''' <summary>
        ''' Packs an eventoED and an informacaoPostalED into one request; nothing is returned.
        ''' </summary>
        Public Sub geraArquivoDeEnvioParaOsCorreios(ByVal arg0 As eventoED, ByVal arg1 As informacaoPostalED)
            Dim inValue As ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios1 = New ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Dispatches through the interface; only a thrown exception reports failure.
            Dim retVal As ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse1 = CType(Me,ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl).geraArquivoDeEnvioParaOsCorreios(inValue)
        End Sub
        
        ''' <summary>
        ''' Wrapper-level form of geraRegistroTotalPostagemPorArquivo, returning the whole reply
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function geraRegistroTotalPostagemPorArquivo(ByVal request As ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo1) As ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse1 Implements ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl.geraRegistroTotalPostagemPorArquivo
            Return MyBase.Channel.geraRegistroTotalPostagemPorArquivo(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole informacaoPostalED array in one call together with a sessionED, and
        ''' returns one totalPostagemED for the batch.
        ''' </summary>
        Public Function geraRegistroTotalPostagemPorArquivo(ByVal arg0() As informacaoPostalED, ByVal arg1 As sessionED) As totalPostagemED
            Dim inValue As ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo1 = New ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo1()
            ' The caller's array reference is stored directly in the wrapper, so changing the
            ' array before the call returns changes what gets serialized.
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse1 = CType(Me,ZALVORO.GpnCorreiosWS.GpnCorreiosRNImpl).geraRegistroTotalPostagemPorArquivo(inValue)
            ' Unwraps the single result from the reply wrapper and returns it to the caller.
            Return retVal.[return]
        End Function
    End Class
End Namespace
