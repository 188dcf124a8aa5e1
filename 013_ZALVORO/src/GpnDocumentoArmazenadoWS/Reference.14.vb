' Gives callers a WCF SOAP client for a document service, together with message contract classes
' that carry each operation's arguments and its reply value. A caller uses a flat-argument public
' method on GpnDocumentoArmazenadoRNImplClient. That method copies its arguments into the matching
' request message class, calls the contract member through an interface cast, and hands back the
' single return field of the reply message. The contract member passes the request to the
' ClientBase channel, which serializes it, sends it and deserializes the reply. Each client
' instance owns one channel, so the endpoint, binding and address are fixed by the constructor
' that created it.
Imports System.ServiceModel

Namespace GpnDocumentoArmazenadoWS
    
    ''' <summary>
    ''' Request message for obtemDocumentoArmazenadoPorEdital. Because IsWrapped is true, WCF writes
    ''' every body member inside one wrapper element named by WrapperName in WrapperNamespace.
    ''' Renaming this class changes nothing on the wire, but editing WrapperName or WrapperNamespace
    ''' changes the element the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenadoPorEdital", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemDocumentoArmazenadoPorEdital1
        
        ''' <summary>
        ''' Order 0 puts arg0 first inside the wrapper element. The Unqualified form writes it as a
        ''' bare arg0 element without the namespace prefix, so the service must accept unqualified
        ''' child names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        ''' <summary>
        ''' Order 1 puts arg1 after arg0. Swapping the two Order values would swap the element
        ''' sequence sent to the service, even though the field declarations stay where they are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' A parameterless constructor lets the serializer create an empty instance. arg0 stays
        ''' Nothing and arg1 stays False until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only copies both values and performs no validation, so a Nothing arg0 is stored as it is
        ''' and goes into the message unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As editalED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for obtemDocumentoArmazenadoPorEdital. The client reads its one body member
    ''' after the call returns, and the rest of the reply is dropped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenadoPorEditalResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemDocumentoArmazenadoPorEditalResponse1
        
        ''' <summary>
        ''' The brackets let the VB keyword return be used as the field name, and that name also
        ''' sets the XML element name. If the field were renamed, the incoming return element would
        ''' no longer match, and the field would stay Nothing after deserialization.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        ''' <summary>
        ''' Required so the reply can be created empty before the return element is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a reply be built directly from a pdfED. The client code here reads replies but
        ''' never creates them this way.
        ''' </summary>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for geraDocumentoNaoArmazenado. It has the same two-member layout as the
    ''' edital request, except that arg0 carries an andamentoProcessoED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraDocumentoNaoArmazenado", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraDocumentoNaoArmazenado1
        
        ''' <summary>
        ''' Ordered first and unqualified, like every arg0 in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' The flag travels as the second element. Its meaning is set by the service, and the
        ''' client adds nothing to it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Empty instance for the serializer. Fields keep their defaults until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the process step and the flag without checks.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for geraDocumentoNaoArmazenado, holding the resulting pdfED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraDocumentoNaoArmazenadoResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraDocumentoNaoArmazenadoResponse1
        
        ''' <summary>
        ''' The field name must remain return for the reply element to bind to it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        ''' <summary>
        ''' Needed for deserialization of the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given pdfED directly.
        ''' </summary>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Has exactly the same members as geraDocumentoNaoArmazenado1. Only WrapperName differs, and
    ''' that wrapper element is what tells the two operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEditalProcessoNaoArmazenado", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraEditalProcessoNaoArmazenado1
        
        ''' <summary>
        ''' Same ordering and unqualified form as the other arg0 members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' The second element follows arg0, as set by Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Parameterless constructor for the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments as given.
        ''' </summary>
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for geraEditalProcessoNaoArmazenado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEditalProcessoNaoArmazenadoResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraEditalProcessoNaoArmazenadoResponse1
        
        ''' <summary>
        ''' Binds to the reply's return element by field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        ''' <summary>
        ''' Allows the serializer to construct the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the return value directly.
        ''' </summary>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for lancaNotificacao48Horas, the only request in this file that carries an
    ''' array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lancaNotificacao48Horas", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lancaNotificacao48Horas1
        
        ''' <summary>
        ''' Giving the element name straight to XmlElement flattens the array into repeated sibling
        ''' arg0 elements with no enclosing array element. For example, three notifications produce
        ''' three arg0 elements, followed by one arg1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As notificacaoEntregaCnhED
        
        ''' <summary>
        ''' Order 1 keeps the flag after all the repeated arg0 elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Leaves arg0 as Nothing and arg1 as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's array; the array is not copied.
        ''' </summary>
        Public Sub New(ByVal arg0() As notificacaoEntregaCnhED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with no body members, so the wrapper element arrives empty. Its only purpose is to
    ''' mark that the operation finished.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lancaNotificacao48HorasResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lancaNotificacao48HorasResponse1
        
        ''' <summary>
        ''' The serializer still needs this to create an instance from the empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits channel creation, opening and closing from ClientBase, and implements the contract
    ''' interface. As a result, each operation appears twice: a message-based member that satisfies
    ''' the interface, and a public member that takes plain arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnDocumentoArmazenadoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl)
        Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl
        
        ''' <summary>
        ''' Uses the one client endpoint configured for this contract in the application
        ''' configuration. ClientBase throws if there is no such endpoint, or if several match and
        ''' none is named.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint whose name matches the argument, taking its binding and
        ''' address from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named endpoint but replaces its address with this URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address arrives as an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, without reading any endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The Advanced setting hides this member from IntelliSense by default. It passes the
        ''' request message unchanged to the channel and returns the deserialized reply message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function geraEditalProcessoNaoArmazenado2Via(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado2Via1) As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado2ViaResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.geraEditalProcessoNaoArmazenado2Via
            Return MyBase.Channel.geraEditalProcessoNaoArmazenado2Via(request)
        End Function
        
        ''' <summary>
        ''' Copies three values into the request and returns only the pdfED from the reply. This
        ''' operation carries one more Boolean than the other generation calls.
        ''' </summary>
        Public Function geraEditalProcessoNaoArmazenado2Via(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.andamentoProcessoED, ByVal arg1 As Boolean, ByVal arg2 As Boolean) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado2Via1 = New ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado2Via1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            ' Casting Me to the interface sends the call to the message-based implementation, so
            ' this overload does not call itself again.
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado2ViaResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).geraEditalProcessoNaoArmazenado2Via(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The name carries a namespace-and-interface prefix but still implements
        ''' confirmaImpressaoDocumentoArmazenado. That frees the plain name for the public Sub
        ''' below, and callers reach this member only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnDocumentoArmazenadoWS_GpnDocumentoArmazenadoRNImpl_confirmaImpressaoDocumentoArmazenado(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.confirmaImpressaoDocumentoArmazenado1) As ZALVORO.GpnDocumentoArmazenadoWS.confirmaImpressaoDocumentoArmazenadoResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.confirmaImpressaoDocumentoArmazenado
            Return MyBase.Channel.confirmaImpressaoDocumentoArmazenado(request)
        End Function
        
        ''' <summary>
        ''' The reply object is received and then dropped. A normal return is the only sign of
        ''' success, and any failure surfaces as an exception from the channel.
        ''' </summary>
        Public Sub confirmaImpressaoDocumentoArmazenado(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.documentoArmazenadoED)
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.confirmaImpressaoDocumentoArmazenado1 = New ZALVORO.GpnDocumentoArmazenadoWS.confirmaImpressaoDocumentoArmazenado1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.confirmaImpressaoDocumentoArmazenadoResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).confirmaImpressaoDocumentoArmazenado(inValue)
        End Sub
        
        ''' <summary>
        ''' Keeps the operation's plain name, which is allowed because the public overload below
        ''' takes different parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function obtemDocumentoArmazenadoPorEvento(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEvento1) As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEventoResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.obtemDocumentoArmazenadoPorEvento
            Return MyBase.Channel.obtemDocumentoArmazenadoPorEvento(request)
        End Function
        
        ''' <summary>
        ''' Sends the process step and flag, and returns the pdfED from the reply. The value can be
        ''' Nothing if the reply has no return element.
        ''' </summary>
        Public Function obtemDocumentoArmazenadoPorEvento(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.andamentoProcessoED, ByVal arg1 As Boolean) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEvento1 = New ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEvento1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEventoResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).obtemDocumentoArmazenadoPorEvento(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed name for the same reason as the other renamed interface members: the public
        ''' wrapper keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnDocumentoArmazenadoWS_GpnDocumentoArmazenadoRNImpl_listaDocEct(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.listaDocEct1) As ZALVORO.GpnDocumentoArmazenadoWS.listaDocEctResponse Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.listaDocEct
            Return MyBase.Channel.listaDocEct(request)
        End Function
        
        ''' <summary>
        ''' Returns the deserialized array reference exactly as it arrives, with no copy and no
        ''' check for Nothing.
        ''' </summary>
        Public Function listaDocEct(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.docEctED) As ZALVORO.GpnDocumentoArmazenadoWS.docEctED()
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.listaDocEct1 = New ZALVORO.GpnDocumentoArmazenadoWS.listaDocEct1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.listaDocEctResponse = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).listaDocEct(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member that forwards the message as it is to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnDocumentoArmazenadoWS_GpnDocumentoArmazenadoRNImpl_listaRGPNInfracaoEDPorCodProcessoPenalidade(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.listaRGPNInfracaoEDPorCodProcessoPenalidade1) As ZALVORO.GpnDocumentoArmazenadoWS.listaRGPNInfracaoEDPorCodProcessoPenalidadeResponse Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.listaRGPNInfracaoEDPorCodProcessoPenalidade
            Return MyBase.Channel.listaRGPNInfracaoEDPorCodProcessoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' Sends one processoPenalidadeED and returns the rgpnInfracaoED array from the reply
        ''' unchanged.
        ''' </summary>
        Public Function listaRGPNInfracaoEDPorCodProcessoPenalidade(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.processoPenalidadeED) As ZALVORO.GpnDocumentoArmazenadoWS.rgpnInfracaoED()
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.listaRGPNInfracaoEDPorCodProcessoPenalidade1 = New ZALVORO.GpnDocumentoArmazenadoWS.listaRGPNInfracaoEDPorCodProcessoPenalidade1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.listaRGPNInfracaoEDPorCodProcessoPenalidadeResponse = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).listaRGPNInfracaoEDPorCodProcessoPenalidade(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the search request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function pesquisaNotificacaoEntregaCNH(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.pesquisaNotificacaoEntregaCNH1) As ZALVORO.GpnDocumentoArmazenadoWS.pesquisaNotificacaoEntregaCNHResponse Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.pesquisaNotificacaoEntregaCNH
            Return MyBase.Channel.pesquisaNotificacaoEntregaCNH(request)
        End Function
        
        ''' <summary>
        ''' Places the notificacaoEntregaCnhED and the propriedadesLista object into the request as
        ''' given. The returned array comes straight from the reply.
        ''' </summary>
        Public Function pesquisaNotificacaoEntregaCNH(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED, ByVal arg1 As ZALVORO.GpnDocumentoArmazenadoWS.propriedadesLista) As ZALVORO.GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED()
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.pesquisaNotificacaoEntregaCNH1 = New ZALVORO.GpnDocumentoArmazenadoWS.pesquisaNotificacaoEntregaCNH1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.pesquisaNotificacaoEntregaCNHResponse = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).pesquisaNotificacaoEntregaCNH(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Renamed interface member. The public obtemPreviewEditalGerado below is the one callers
        ''' use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnDocumentoArmazenadoWS_GpnDocumentoArmazenadoRNImpl_obtemPreviewEditalGerado(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.obtemPreviewEditalGerado1) As ZALVORO.GpnDocumentoArmazenadoWS.obtemPreviewEditalGeradoResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.obtemPreviewEditalGerado
            Return MyBase.Channel.obtemPreviewEditalGerado(request)
        End Function
        
        ''' <summary>
        ''' Sends a single editalED, with no flag, and returns the pdfED from the reply.
        ''' </summary>
        Public Function obtemPreviewEditalGerado(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.editalED) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.obtemPreviewEditalGerado1 = New ZALVORO.GpnDocumentoArmazenadoWS.obtemPreviewEditalGerado1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.obtemPreviewEditalGeradoResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).obtemPreviewEditalGerado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed interface member behind the public geraPreviewDocumentoArmazenado.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnDocumentoArmazenadoWS_GpnDocumentoArmazenadoRNImpl_geraPreviewDocumentoArmazenado(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.geraPreviewDocumentoArmazenado1) As ZALVORO.GpnDocumentoArmazenadoWS.geraPreviewDocumentoArmazenadoResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.geraPreviewDocumentoArmazenado
            Return MyBase.Channel.geraPreviewDocumentoArmazenado(request)
        End Function
        
        ''' <summary>
        ''' Takes only the process step and returns the pdfED from the reply.
        ''' </summary>
        Public Function geraPreviewDocumentoArmazenado(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.andamentoProcessoED) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.geraPreviewDocumentoArmazenado1 = New ZALVORO.GpnDocumentoArmazenadoWS.geraPreviewDocumentoArmazenado1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.geraPreviewDocumentoArmazenadoResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).geraPreviewDocumentoArmazenado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface member with the plain operation name. It sits beside the two-argument overload
        ''' because the parameter lists differ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function obtemDocumentoArmazenado(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenado1) As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.obtemDocumentoArmazenado
            Return MyBase.Channel.obtemDocumentoArmazenado(request)
        End Function
        
        ''' <summary>
        ''' Sends the documentoArmazenadoED together with the flag, and returns the pdfED taken from
        ''' the reply.
        ''' </summary>
        Public Function obtemDocumentoArmazenado(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.documentoArmazenadoED, ByVal arg1 As Boolean) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenado1 = New ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenado1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).obtemDocumentoArmazenado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards obtemDocumentoArmazenadoPorEdital1 to the channel. Its wrapper and Order
        ''' attributes decide the XML that is sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function obtemDocumentoArmazenadoPorEdital(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEdital1) As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEditalResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.obtemDocumentoArmazenadoPorEdital
            Return MyBase.Channel.obtemDocumentoArmazenadoPorEdital(request)
        End Function
        
        ''' <summary>
        ''' Fills obtemDocumentoArmazenadoPorEdital1 through its fields instead of its two-argument
        ''' constructor; the result is the same.
        ''' </summary>
        Public Function obtemDocumentoArmazenadoPorEdital(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.editalED, ByVal arg1 As Boolean) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEdital1 = New ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEdital1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.obtemDocumentoArmazenadoPorEditalResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).obtemDocumentoArmazenadoPorEdital(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Sends geraDocumentoNaoArmazenado1 and returns the reply message as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function geraDocumentoNaoArmazenado(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.geraDocumentoNaoArmazenado1) As ZALVORO.GpnDocumentoArmazenadoWS.geraDocumentoNaoArmazenadoResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.geraDocumentoNaoArmazenado
            Return MyBase.Channel.geraDocumentoNaoArmazenado(request)
        End Function
        
        ''' <summary>
        ''' Wraps the process step and flag, then extracts the pdfED from
        ''' geraDocumentoNaoArmazenadoResponse1.
        ''' </summary>
        Public Function geraDocumentoNaoArmazenado(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.andamentoProcessoED, ByVal arg1 As Boolean) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.geraDocumentoNaoArmazenado1 = New ZALVORO.GpnDocumentoArmazenadoWS.geraDocumentoNaoArmazenado1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.geraDocumentoNaoArmazenadoResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).geraDocumentoNaoArmazenado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Channel call for the edital generation operation, which is told apart from
        ''' geraDocumentoNaoArmazenado only by its wrapper name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function geraEditalProcessoNaoArmazenado(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado1) As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenadoResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.geraEditalProcessoNaoArmazenado
            Return MyBase.Channel.geraEditalProcessoNaoArmazenado(request)
        End Function
        
        ''' <summary>
        ''' Accepts the same arguments as geraDocumentoNaoArmazenado but targets a different
        ''' operation, so swapping the two calls would still compile and still send a valid request.
        ''' </summary>
        Public Function geraEditalProcessoNaoArmazenado(ByVal arg0 As ZALVORO.GpnDocumentoArmazenadoWS.andamentoProcessoED, ByVal arg1 As Boolean) As ZALVORO.GpnDocumentoArmazenadoWS.pdfED
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado1 = New ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenado1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.geraEditalProcessoNaoArmazenadoResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).geraEditalProcessoNaoArmazenado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Returns the empty reply message so the public Sub can wait for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function lancaNotificacao48Horas(ByVal request As ZALVORO.GpnDocumentoArmazenadoWS.lancaNotificacao48Horas1) As ZALVORO.GpnDocumentoArmazenadoWS.lancaNotificacao48HorasResponse1 Implements ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl.lancaNotificacao48Horas
            Return MyBase.Channel.lancaNotificacao48Horas(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in one request rather than one call per notification. The empty
        ''' reply is dropped, so finishing without an exception is the only success signal.
        ''' </summary>
        Public Sub lancaNotificacao48Horas(ByVal arg0() As ZALVORO.GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED, ByVal arg1 As Boolean)
            Dim inValue As ZALVORO.GpnDocumentoArmazenadoWS.lancaNotificacao48Horas1 = New ZALVORO.GpnDocumentoArmazenadoWS.lancaNotificacao48Horas1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnDocumentoArmazenadoWS.lancaNotificacao48HorasResponse1 = CType(Me,ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl).lancaNotificacao48Horas(inValue)
        End Sub
    End Class
    
End Namespace
