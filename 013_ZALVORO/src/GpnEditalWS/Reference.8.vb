' Client-side proxy for a SOAP edital service. Each operation has a request class holding its
' arguments and a response class holding one field named return, all tagged as wrapped message
' contracts. GpnEditalRNImplClient gives two ways in: explicit interface members that pass a whole
' request message to the channel, and plain overloads that take ordinary arguments. A plain
' overload builds the request, calls itself through the interface, and unwraps the return field,
' so every call ends in one channel round trip. The client's channel holds the shared state, and
' any setting change has to come before the first call.
Imports System.ServiceModel

Namespace GpnEditalWS

    ''' <summary>
    ''' Reply for listaProcessosEdital. Because IsWrapped is true, the body is a single
    ''' listaProcessosEditalResponse element in the service namespace, with the members below as its
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosEditalResponse", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class listaProcessosEditalResponse

        ''' <summary>
        ''' XmlElementAttribute on an array field writes each item as its own return element
        ''' directly under the wrapper, with no outer array element. Unqualified form means those
        ''' elements carry no namespace prefix even though the wrapper has one, so the name and form
        ''' must match the service schema exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeED()

        ''' <summary>
        ''' The parameterless constructor is what the serializer uses to create the object before it
        ''' fills the fields from the reply XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor for building a reply by hand. It stores the array reference as
        ''' given.
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Reply for consultaSimples. The wrapper element name comes from WrapperName, not from the
    ''' class name, so the trailing 1 never appears on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1

        ''' <summary>
        ''' No element name is passed here, so the element takes the field name, return, with the
        ''' brackets used only to escape the keyword in Visual Basic. If the reply has no such
        ''' element, the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As editalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As editalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for montaRodape, sent as a montaRodape wrapper element holding a single arg0 child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="montaRodape", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class montaRodape1

        ''' <summary>
        ''' arg0 is the only body member, so Order 0 places it first and alone inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for montaRodape, carrying the result as a sequence of strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="montaRodapeResponse", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class montaRodapeResponse

        ''' <summary>
        ''' As with the process list, each string becomes a separate unqualified return element, one
        ''' per array item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String()

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As String())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for publicaEdital. Its shape is the same as the other single-argument requests that
    ''' take an editalED: one arg0 child in the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="publicaEdital", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class publicaEdital1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for publicaEdital, returning an editalED in the return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="publicaEditalResponse", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class publicaEditalResponse1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As editalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As editalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for consultaLocalPublicacao. Only the wrapper name sets it apart from the other
    ''' editalED requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaLocalPublicacao", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaLocalPublicacao1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaLocalPublicacaoResponse", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaLocalPublicacaoResponse1

        ''' <summary>
        ''' The result here is a single string, not an array, so the reply holds at most one return
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for alteraSituacaoEdital, which carries the editalED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSituacaoEdital", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class alteraSituacaoEdital1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for alteraSituacaoEdital, which returns an editalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSituacaoEditalResponse", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class alteraSituacaoEditalResponse1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As editalED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As editalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Reply for enviaArquivoPublicacao. It declares no body members, so the wrapper element
    ''' arrives empty and only confirms that the call finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviaArquivoPublicacaoResponse", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class enviaArquivoPublicacaoResponse1
        ''' <summary>
        ''' The serializer needs this constructor even though the object carries no data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Typed client built on ClientBase, which owns the channel and its lifetime. None of its
    ''' methods catch anything, so faults and communication errors from the channel reach the caller
    ''' unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class GpnEditalRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnEditalRNImpl)
        Implements GpnEditalRNImpl

        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' ClientBase throws if no endpoint, or more than one, is configured for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is useful when several
        ''' endpoints are configured for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration entry but overrides the
        ''' address. The string has to parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but takes an address object that can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code and reads no configuration, so the caller must supply
        ''' a binding that matches the service.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the contract member, hidden from IntelliSense by
        ''' EditorBrowsable Advanced. It takes the full request message and returns the full reply
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_cancelaEdital(ByVal request As cancelaEdital1) As cancelaEditalResponse1 Implements GpnEditalRNImpl.cancelaEdital
            ' The first access to Channel creates the channel and opens it if needed. After that,
            ' changes to Endpoint or ClientCredentials no longer take effect.
            Return MyBase.Channel.cancelaEdital(request)
        End Function

        ''' <summary>
        ''' Takes the editalED argument and returns the editalED found in the reply.
        ''' </summary>
        Public Function cancelaEdital(ByVal arg0 As editalED) As editalED
            Dim inValue As cancelaEdital1 = New cancelaEdital1
            inValue.arg0 = arg0
            ' Casting Me to the interface sends the call to the explicit member above rather than
            ' back into this overload, which is how the request reaches the channel.
            Dim retVal As cancelaEditalResponse1 = CType(Me, GpnEditalRNImpl).cancelaEdital(inValue)
            ' If the reply has no return element, this returns Nothing rather than throwing.
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_listaEditaisEmConfirmacao(ByVal request As listaEditaisEmConfirmacao1) As listaEditaisEmConfirmacaoResponse Implements GpnEditalRNImpl.listaEditaisEmConfirmacao
            Return MyBase.Channel.listaEditaisEmConfirmacao(request)
        End Function

        ''' <summary>
        ''' Returns the array from the reply's repeated return elements.
        ''' </summary>
        Public Function listaEditaisEmConfirmacao(ByVal arg0 As editalED) As editalED()
            Dim inValue As listaEditaisEmConfirmacao1 = New listaEditaisEmConfirmacao1
            inValue.arg0 = arg0
            Dim retVal As listaEditaisEmConfirmacaoResponse = CType(Me, GpnEditalRNImpl).listaEditaisEmConfirmacao(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_consultaDetalhesEdital(ByVal request As consultaDetalhesEdital1) As consultaDetalhesEditalResponse1 Implements GpnEditalRNImpl.consultaDetalhesEdital
            Return MyBase.Channel.consultaDetalhesEdital(request)
        End Function

        ''' <summary>
        ''' Same wrap, call and unwrap steps as cancelaEdital, for the consultaDetalhesEdital
        ''' wrapper.
        ''' </summary>
        Public Function consultaDetalhesEdital(ByVal arg0 As editalED) As editalED
            Dim inValue As consultaDetalhesEdital1 = New consultaDetalhesEdital1
            inValue.arg0 = arg0
            Dim retVal As consultaDetalhesEditalResponse1 = CType(Me, GpnEditalRNImpl).consultaDetalhesEdital(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_consultaDetalhesEditalInterno(ByVal request As consultaDetalhesEditalInterno1) As consultaDetalhesEditalInternoResponse1 Implements GpnEditalRNImpl.consultaDetalhesEditalInterno
            Return MyBase.Channel.consultaDetalhesEditalInterno(request)
        End Function

        ''' <summary>
        ''' Identical in shape to consultaDetalhesEdital, but it goes out under a separate operation
        ''' and wrapper name.
        ''' </summary>
        Public Function consultaDetalhesEditalInterno(ByVal arg0 As editalED) As editalED
            Dim inValue As consultaDetalhesEditalInterno1 = New consultaDetalhesEditalInterno1
            inValue.arg0 = arg0
            Dim retVal As consultaDetalhesEditalInternoResponse1 = CType(Me, GpnEditalRNImpl).consultaDetalhesEditalInterno(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_montaCorpo(ByVal request As montaCorpo1) As montaCorpoResponse1 Implements GpnEditalRNImpl.montaCorpo
            Return MyBase.Channel.montaCorpo(request)
        End Function

        ''' <summary>
        ''' Returns the single string held in the montaCorpoResponse1 reply.
        ''' </summary>
        Public Function montaCorpo(ByVal arg0 As editalED) As String
            Dim inValue As montaCorpo1 = New montaCorpo1
            inValue.arg0 = arg0
            Dim retVal As montaCorpoResponse1 = CType(Me, GpnEditalRNImpl).montaCorpo(inValue)
            Return retVal.return
        End Function

        ''' <summary>
        ''' Here the interface member keeps the public name lista, and the overload below has the
        ''' same name. The two are told apart only by their parameter lists: one request object, or
        ''' two plain arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function lista(ByVal request As lista1) As listaResponse Implements GpnEditalRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Two arguments fill two body members of the lista1 request, so their order in the message
        ''' comes from that request class.
        ''' </summary>
        Public Function lista(ByVal arg0 As editalED, ByVal arg1 As propriedadesLista) As editalED()
            Dim inValue As lista1 = New lista1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast still matters here even though the names match: with an interface-typed
            ' target, only the interface member, which takes lista1, can be chosen.
            Dim retVal As listaResponse = CType(Me, GpnEditalRNImpl).lista(inValue)
            Return retVal.return
        End Function

        ''' <summary>
        ''' Sends the request message straight to the channel, with no extra handling.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_consultaDetalhesEditalOtimizado(ByVal request As consultaDetalhesEditalOtimizado1) As consultaDetalhesEditalOtimizadoResponse1 Implements GpnEditalRNImpl.consultaDetalhesEditalOtimizado
            Return MyBase.Channel.consultaDetalhesEditalOtimizado(request)
        End Function

        Public Function consultaDetalhesEditalOtimizado(ByVal arg0 As editalED) As editalED
            Dim inValue As consultaDetalhesEditalOtimizado1 = New consultaDetalhesEditalOtimizado1
            inValue.arg0 = arg0
            Dim retVal As consultaDetalhesEditalOtimizadoResponse1 = CType(Me, GpnEditalRNImpl).consultaDetalhesEditalOtimizado(inValue)
            Return retVal.return
        End Function

        ''' <summary>
        ''' geraEdital also keeps its plain name on the interface member, so the request-message
        ''' version and the argument version sit side by side as overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function geraEdital(ByVal request As geraEdital1) As geraEditalResponse Implements GpnEditalRNImpl.geraEdital
            Return MyBase.Channel.geraEdital(request)
        End Function

        ''' <summary>
        ''' Sends one eventoED together with an array of editalED and returns the editalED array
        ''' from the reply.
        ''' </summary>
        Public Function geraEdital(ByVal arg0 As eventoED, ByVal arg1 As editalED()) As editalED()
            Dim inValue As geraEdital1 = New geraEdital1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As geraEditalResponse = CType(Me, GpnEditalRNImpl).geraEdital(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_listaEditaisDoProcesso(ByVal request As listaEditaisDoProcesso1) As listaEditaisDoProcessoResponse1 Implements GpnEditalRNImpl.listaEditaisDoProcesso
            Return MyBase.Channel.listaEditaisDoProcesso(request)
        End Function

        ''' <summary>
        ''' The only operation here that takes a processoPenalidadeED, and it returns a single
        ''' editaisProcessoED rather than an array.
        ''' </summary>
        Public Function listaEditaisDoProcesso(ByVal arg0 As processoPenalidadeED) As editaisProcessoED
            Dim inValue As listaEditaisDoProcesso1 = New listaEditaisDoProcesso1
            inValue.arg0 = arg0
            Dim retVal As listaEditaisDoProcessoResponse1 = CType(Me, GpnEditalRNImpl).listaEditaisDoProcesso(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function pesquisaEdital(ByVal request As pesquisaEdital1) As pesquisaEditalResponse Implements GpnEditalRNImpl.pesquisaEdital
            Return MyBase.Channel.pesquisaEdital(request)
        End Function

        ''' <summary>
        ''' Same argument types as lista, but it goes out under the pesquisaEdital wrapper, so the
        ''' service treats it as a different operation.
        ''' </summary>
        Public Function pesquisaEdital(ByVal arg0 As editalED, ByVal arg1 As propriedadesLista) As editalED()
            Dim inValue As pesquisaEdital1 = New pesquisaEdital1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As pesquisaEditalResponse = CType(Me, GpnEditalRNImpl).pesquisaEdital(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_montaCabecalho(ByVal request As montaCabecalho1) As montaCabecalhoResponse Implements GpnEditalRNImpl.montaCabecalho
            Return MyBase.Channel.montaCabecalho(request)
        End Function

        ''' <summary>
        ''' Returns the montaCabecalho result as a string array, the same way montaRodape returns
        ''' its result.
        ''' </summary>
        Public Function montaCabecalho(ByVal arg0 As editalED) As String()
            Dim inValue As montaCabecalho1 = New montaCabecalho1
            inValue.arg0 = arg0
            Dim retVal As montaCabecalhoResponse = CType(Me, GpnEditalRNImpl).montaCabecalho(inValue)
            Return retVal.return
        End Function

        ''' <summary>
        ''' A public interface member named like its overload, taking the listaProcessosEdital1
        ''' request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function listaProcessosEdital(ByVal request As listaProcessosEdital1) As listaProcessosEditalResponse Implements GpnEditalRNImpl.listaProcessosEdital
            Return MyBase.Channel.listaProcessosEdital(request)
        End Function

        ''' <summary>
        ''' The Boolean argument is a value type, so it always has a value when sent, unlike the
        ''' object arguments, which may be Nothing.
        ''' </summary>
        Public Function listaProcessosEdital(ByVal arg0 As tipoDocumentoED, ByVal arg1 As Boolean) As processoPenalidadeED()
            Dim inValue As listaProcessosEdital1 = New listaProcessosEdital1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The reply class here is listaProcessosEditalResponse, declared at the top of this
            ' file, whose return field is a processoPenalidadeED array.
            Dim retVal As listaProcessosEditalResponse = CType(Me, GpnEditalRNImpl).listaProcessosEdital(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1 Implements GpnEditalRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function

        ''' <summary>
        ''' Sends one editalED and reads back the editalED in the consultaSimplesResponse1 reply.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As editalED) As editalED
            Dim inValue As consultaSimples1 = New consultaSimples1
            inValue.arg0 = arg0
            Dim retVal As consultaSimplesResponse1 = CType(Me, GpnEditalRNImpl).consultaSimples(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_montaRodape(ByVal request As montaRodape1) As montaRodapeResponse Implements GpnEditalRNImpl.montaRodape
            Return MyBase.Channel.montaRodape(request)
        End Function

        ''' <summary>
        ''' Uses the montaRodape1 and montaRodapeResponse pair declared above, and gives back its
        ''' string array.
        ''' </summary>
        Public Function montaRodape(ByVal arg0 As editalED) As String()
            Dim inValue As montaRodape1 = New montaRodape1
            inValue.arg0 = arg0
            Dim retVal As montaRodapeResponse = CType(Me, GpnEditalRNImpl).montaRodape(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_publicaEdital(ByVal request As publicaEdital1) As publicaEditalResponse1 Implements GpnEditalRNImpl.publicaEdital
            Return MyBase.Channel.publicaEdital(request)
        End Function

        ''' <summary>
        ''' Passes the editalED through publicaEdital1 and returns the editalED carried in
        ''' publicaEditalResponse1.
        ''' </summary>
        Public Function publicaEdital(ByVal arg0 As editalED) As editalED
            Dim inValue As publicaEdital1 = New publicaEdital1
            inValue.arg0 = arg0
            Dim retVal As publicaEditalResponse1 = CType(Me, GpnEditalRNImpl).publicaEdital(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_consultaLocalPublicacao(ByVal request As consultaLocalPublicacao1) As consultaLocalPublicacaoResponse1 Implements GpnEditalRNImpl.consultaLocalPublicacao
            Return MyBase.Channel.consultaLocalPublicacao(request)
        End Function

        ''' <summary>
        ''' Returns the single string from consultaLocalPublicacaoResponse1, or Nothing when the
        ''' reply has no return element.
        ''' </summary>
        Public Function consultaLocalPublicacao(ByVal arg0 As editalED) As String
            Dim inValue As consultaLocalPublicacao1 = New consultaLocalPublicacao1
            inValue.arg0 = arg0
            Dim retVal As consultaLocalPublicacaoResponse1 = CType(Me, GpnEditalRNImpl).consultaLocalPublicacao(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_alteraSituacaoEdital(ByVal request As alteraSituacaoEdital1) As alteraSituacaoEditalResponse1 Implements GpnEditalRNImpl.alteraSituacaoEdital
            Return MyBase.Channel.alteraSituacaoEdital(request)
        End Function

        ''' <summary>
        ''' Wraps the editalED in alteraSituacaoEdital1 and returns the editalED from the reply.
        ''' </summary>
        Public Function alteraSituacaoEdital(ByVal arg0 As editalED) As editalED
            Dim inValue As alteraSituacaoEdital1 = New alteraSituacaoEdital1
            inValue.arg0 = arg0
            Dim retVal As alteraSituacaoEditalResponse1 = CType(Me, GpnEditalRNImpl).alteraSituacaoEdital(inValue)
            Return retVal.return
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnEditalWS_GpnEditalRNImpl_enviaArquivoPublicacao(ByVal request As enviaArquivoPublicacao1) As enviaArquivoPublicacaoResponse1 Implements GpnEditalRNImpl.enviaArquivoPublicacao
            ' The reply type has no body members, but this is still a request-reply call, so the
            ' channel waits for the reply or a fault.
            Return MyBase.Channel.enviaArquivoPublicacao(request)
        End Function

        ''' <summary>
        ''' Exposed as a Sub because the reply carries no data. A fault still surfaces as an
        ''' exception from the call below.
        ''' </summary>
        Public Sub enviaArquivoPublicacao(ByVal arg0 As editalArqPublicacaoED)
            Dim inValue As enviaArquivoPublicacao1 = New enviaArquivoPublicacao1
            inValue.arg0 = arg0
            ' The reply is kept only so the call completes. There is nothing in it to return.
            Dim retVal As enviaArquivoPublicacaoResponse1 = CType(Me, GpnEditalRNImpl).enviaArquivoPublicacao(inValue)
        End Sub
    End Class
End Namespace
