' Provides the client side of a SOAP service contract: wrapped request and response message
' classes, plus a client that sends them over a WCF channel. Each convenience method on the client
' builds a request message from its plain arguments. It then calls through the contract interface
' to an explicit implementation, which passes the message to the base class channel, and returns
' the single return member of the response. The message classes are bags of public fields that the
' serializer reads when sending and fills when receiving. The client declares no fields of its
' own, so the only required order is to construct it before calling any operation.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnQuantitativoGPTWS
    
    ''' <summary>
    ''' Wrapped message contract: the body sits inside one element named by WrapperName in the
    ''' service namespace. That wrapper name, not the class name, has to match what the service
    ''' expects, so renaming the class is harmless while changing WrapperName breaks the exchange.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRequerimentosRecGPTResponse", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequerimentosRecGPTResponse
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a sibling element named return directly
        ''' inside the wrapper, with no enclosing list element; a result of three items appears as
        ''' three return elements. Unqualified means those elements carry no namespace. The brackets
        ''' are required because Return is a VB keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As quantitativoRecGPTED()
        
        ''' <summary>
        ''' Leaves return as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so this stores the caller's array itself, and later changes
        ''' to its items are visible through the message.
        ''' </summary>
        Public Sub New(ByVal [return] As quantitativoRecGPTED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in 1 but WrapperName does not, and only WrapperName appears in the XML.
    ''' The client's listaTotaisGPTRecolhimento method is the one that fills this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTotaisGPTRecolhimento", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTotaisGPTRecolhimento1
        
        ''' <summary>
        ''' No element name is given, so the element takes the field name arg0; Order 0 makes it the
        ''' first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As quantitativoGPTPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the single body member in one step, which is how the client method below could
        ''' build the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As quantitativoGPTPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response to listaTotaisGPTRecolhimento: the same single-member shape as the first response
    ''' class, but it carries an array of the search type that was sent in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTotaisGPTRecolhimentoResponse", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTotaisGPTRecolhimentoResponse
        
        ''' <summary>
        ''' Flattened into sibling return elements like the field in the first response class; the
        ''' client hands this array back to its caller unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As quantitativoGPTPesqED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As quantitativoGPTPesqED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits channel creation, opening and closing from ClientBase, and implements the contract
    ''' interface. Each operation therefore has an interface method that takes a message object and
    ''' a public overload that takes plain arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnQuantitativoGPTRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImpl)
        Implements ZALVORO.GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImpl
        
        ''' <summary>
        ''' Uses the one endpoint configured for this contract in the application configuration;
        ''' ClientBase throws if no endpoint or more than one endpoint matches.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from the application configuration, and that element
        ''' must exist.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but replaces its address with
        ''' the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but the EndpointAddress object can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, without reading configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. This interface implementation is what actually
        ''' sends the request over MyBase.Channel. No method here catches anything, so faults and
        ''' communication errors from the channel reach the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnQuantitativoGPTWS_GpnQuantitativoGPTRNImpl_consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1 Implements GpnQuantitativoGPTRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: packs the argument into a consultaSimples1 message, sends it, and
        ''' unwraps the response.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As quantitativoGPTED) As quantitativoGPTED
            Dim inValue As consultaSimples1 = New consultaSimples1()
            inValue.arg0 = arg0
            ' Casting to the contract interface routes the call to the explicitly named
            ' implementation above. A plain consultaSimples call on the class would resolve to
            ' this overload instead.
            Dim retVal As consultaSimplesResponse1 = CType(Me,GpnQuantitativoGPTRNImpl).consultaSimples(inValue)
            ' Hands back whatever the response's return member holds; no check is made on it here.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Here the implementing method keeps the operation name, and only its single lista1
        ''' parameter tells it apart from the two-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As lista1) As listaResponse Implements GpnQuantitativoGPTRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' The two arguments go into the request in order: arg0 is the search object and arg1 is
        ''' the list settings.
        ''' </summary>
        Public Function lista(ByVal arg0 As quantitativoGPTED, ByVal arg1 As propriedadesLista) As quantitativoGPTED()
            Dim inValue As lista1 = New lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Sent through the interface like every other operation, so it reaches the lista1
            ' implementation and then the channel.
            Dim retVal As listaResponse = CType(Me,GpnQuantitativoGPTRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Follows the lista pattern: the same name, told apart from the overload by its message
        ''' parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaProcessosInstaurados(ByVal request As listaProcessosInstaurados1) As listaProcessosInstauradosResponse Implements GpnQuantitativoGPTRNImpl.listaProcessosInstaurados
            Return MyBase.Channel.listaProcessosInstaurados(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of the search type, unlike lista, which returns quantitativoGPTED
        ''' items.
        ''' </summary>
        Public Function listaProcessosInstaurados(ByVal arg0 As quantitativoGPTPesqED, ByVal arg1 As propriedadesLista) As quantitativoGPTPesqED()
            Dim inValue As listaProcessosInstaurados1 = New listaProcessosInstaurados1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaProcessosInstauradosResponse = CType(Me,GpnQuantitativoGPTRNImpl).listaProcessosInstaurados(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function geraRelatorioProcessosInstaurados(ByVal request As geraRelatorioProcessosInstaurados1) As geraRelatorioProcessosInstauradosResponse1 Implements GpnQuantitativoGPTRNImpl.geraRelatorioProcessosInstaurados
            Return MyBase.Channel.geraRelatorioProcessosInstaurados(request)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as listaProcessosInstaurados but unwraps a single pdfED instead
        ''' of an array.
        ''' </summary>
        Public Function geraRelatorioProcessosInstaurados(ByVal arg0 As quantitativoGPTPesqED, ByVal arg1 As propriedadesLista) As pdfED
            Dim inValue As geraRelatorioProcessosInstaurados1 = New geraRelatorioProcessosInstaurados1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As geraRelatorioProcessosInstauradosResponse1 = CType(Me,GpnQuantitativoGPTRNImpl).geraRelatorioProcessosInstaurados(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnQuantitativoGPTWS_GpnQuantitativoGPTRNImpl_listaTotaisRecolhimentosGPT(ByVal request As listaTotaisRecolhimentosGPT1) As listaTotaisRecolhimentosGPTResponse1 Implements GpnQuantitativoGPTRNImpl.listaTotaisRecolhimentosGPT
            Return MyBase.Channel.listaTotaisRecolhimentosGPT(request)
        End Function
        
        ''' <summary>
        ''' Returns one quantitativoGPTPesqED rather than an array, which is what sets it apart from
        ''' listaTotaisGPTRecolhimento below.
        ''' </summary>
        Public Function listaTotaisRecolhimentosGPT(ByVal arg0 As quantitativoGPTPesqED) As quantitativoGPTPesqED
            Dim inValue As listaTotaisRecolhimentosGPT1 = New listaTotaisRecolhimentosGPT1()
            inValue.arg0 = arg0
            Dim retVal As listaTotaisRecolhimentosGPTResponse1 = CType(Me,GpnQuantitativoGPTRNImpl).listaTotaisRecolhimentosGPT(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnQuantitativoGPTWS_GpnQuantitativoGPTRNImpl_listaRequerimentosRecGPT(ByVal request As listaRequerimentosRecGPT1) As listaRequerimentosRecGPTResponse Implements GpnQuantitativoGPTRNImpl.listaRequerimentosRecGPT
            Return MyBase.Channel.listaRequerimentosRecGPT(request)
        End Function
        
        ''' <summary>
        ''' Sends the search object and returns an array of quantitativoRecGPTED, which is carried
        ''' by the listaRequerimentosRecGPTResponse class at the top.
        ''' </summary>
        Public Function listaRequerimentosRecGPT(ByVal arg0 As quantitativoGPTPesqED) As quantitativoRecGPTED()
            Dim inValue As listaRequerimentosRecGPT1 = New listaRequerimentosRecGPT1()
            inValue.arg0 = arg0
            Dim retVal As listaRequerimentosRecGPTResponse = CType(Me,GpnQuantitativoGPTRNImpl).listaRequerimentosRecGPT(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnQuantitativoGPTWS_GpnQuantitativoGPTRNImpl_listaTotaisGPTRecolhimento(ByVal request As listaTotaisGPTRecolhimento1) As listaTotaisGPTRecolhimentoResponse Implements GpnQuantitativoGPTRNImpl.listaTotaisGPTRecolhimento
            Return MyBase.Channel.listaTotaisGPTRecolhimento(request)
        End Function
        
        ''' <summary>
        ''' Builds listaTotaisGPTRecolhimento1 and unwraps listaTotaisGPTRecolhimentoResponse, both
        ''' defined at the top, returning the response's array as it is.
        ''' </summary>
        Public Function listaTotaisGPTRecolhimento(ByVal arg0 As quantitativoGPTPesqED) As quantitativoGPTPesqED()
            Dim inValue As listaTotaisGPTRecolhimento1 = New listaTotaisGPTRecolhimento1()
            inValue.arg0 = arg0
            Dim retVal As listaTotaisGPTRecolhimentoResponse = CType(Me,GpnQuantitativoGPTRNImpl).listaTotaisGPTRecolhimento(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
