' Defines the SOAP message wrappers and a WCF client for a driver-query service. Each wrapper
' class carries the arguments or the result of one operation as named body members inside a
' wrapper element. GpnCondutorRNImplClient gives each operation two methods. One is an interface
' implementation that passes a request wrapper straight to the ClientBase channel. The other takes
' plain arguments, builds the request wrapper, calls through the interface, and returns the
' response's [return] field, so data flows arguments → wrapper → channel → response wrapper →
' result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace GpnCondutorWS
    
    ''' <summary>
    ''' The request message for geraPdfConsultaCondutor. Because IsWrapped is true, the body is one
    ''' element named by WrapperName in WrapperNamespace, and arg0 and arg1 are its children. These
    ''' names, the namespace and the Order values make up the wire format, so they must match what
    ''' the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraPdfConsultaCondutor", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraPdfConsultaCondutor1
        
        ''' <summary>
        ''' Order 0 makes arg0 the first child of the wrapper. Unqualified form writes the child
        ''' element without a namespace qualifier, even though the member is declared with a
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As condutorGpnED
        
        ''' <summary>
        ''' arg1 is a Boolean value type, so it cannot be Nothing and is always written. When only
        ''' the parameterless constructor was used, it goes out as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Leaves arg0 as Nothing and arg1 as False. The client overloads use this constructor and
        ''' then assign the fields one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both body members in one step. The parameter names shadow the fields, so Me. is
        ''' needed to reach the fields.
        ''' </summary>
        Public Sub New(ByVal arg0 As condutorGpnED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' The response wrapper for geraPdfConsultaCondutor. The client reads only its [return] member
    ''' and hands that back to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraPdfConsultaCondutorResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraPdfConsultaCondutorResponse1
        
        ''' <summary>
        ''' Brackets let the VB keyword Return serve as a member name. It serializes as an element
        ''' named "return".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The request wrapper for pesquisaIndividuoHABRest, carrying a single body member at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaIndividuoHABRest", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaIndividuoHABRest1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The response wrapper for pesquisaIndividuoHABRest. Its [return] holds one condutorGpnED, not
    ''' an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaIndividuoHABRestResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaIndividuoHABRestResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The response for listaCondutorNroFormCNH. Its result is an array of condutorGpnED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCondutorNroFormCNHResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCondutorNroFormCNHResponse
        
        ''' <summary>
        ''' XmlElementAttribute("return") on an array member makes the serializer write each item as
        ''' a sibling "return" element, with no enclosing container. For example, a two-item array
        ''' becomes two consecutive &lt;return&gt; children of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The WCF proxy. ClientBase supplies the channel to the remote endpoint, and this class
    ''' implements the contract by handing each request wrapper to that channel. Calls can throw the
    ''' usual WCF communication, fault and timeout exceptions. As with any ClientBase, the instance
    ''' should be closed or aborted after use.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnCondutorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnCondutorRNImpl)
        Implements GpnCondutorRNImpl
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration entry, but replaces the
        ''' address with remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, without reading endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this method from IntelliSense, so callers see the
        ''' plain-argument overload below instead. The Implements clause ties it to the contract
        ''' operation even though its name differs from the operation's.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_consultaCondutorPorFormRenach(ByVal request As consultaCondutorPorFormRenach1) As consultaCondutorPorFormRenachResponse1 Implements GpnCondutorRNImpl.consultaCondutorPorFormRenach
            Return MyBase.Channel.consultaCondutorPorFormRenach(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a new request and sends it. The returned value is the response's [return]
        ''' member. An arg0 of Nothing is not checked here; it is put into the request as is.
        ''' </summary>
        Public Function consultaCondutorPorFormRenach(ByVal arg0 As condutorGpnED) As condutorGpnED
            Dim inValue As consultaCondutorPorFormRenach1 = New consultaCondutorPorFormRenach1()
            inValue.arg0 = arg0
            ' The cast to the interface is what reaches the Implements method above, whose public
            ' name is different. That method then forwards the request to MyBase.Channel.
            Dim retVal As consultaCondutorPorFormRenachResponse1 = CType(Me, GpnCondutorRNImpl).consultaCondutorPorFormRenach(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_consultaCNHRecolhidaGPN(ByVal request As consultaCNHRecolhidaGPN1) As consultaCNHRecolhidaGPNResponse1 Implements GpnCondutorRNImpl.consultaCNHRecolhidaGPN
            Return MyBase.Channel.consultaCNHRecolhidaGPN(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap pattern as consultaCondutorPorFormRenach, here returning a
        ''' recolhimentoCNHGpnED.
        ''' </summary>
        Public Function consultaCNHRecolhidaGPN(ByVal arg0 As condutorGpnED) As recolhimentoCNHGpnED
            Dim inValue As consultaCNHRecolhidaGPN1 = New consultaCNHRecolhidaGPN1()
            inValue.arg0 = arg0
            Dim retVal As consultaCNHRecolhidaGPNResponse1 = CType(Me, GpnCondutorRNImpl).consultaCNHRecolhidaGPN(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Here the interface implementation has the same name as the public overload that follows.
        ''' VB chooses between them by parameter type: a listaCondutoresSuspensos1 argument calls
        ''' this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaCondutoresSuspensos(ByVal request As listaCondutoresSuspensos1) As listaCondutoresSuspensosResponse Implements GpnCondutorRNImpl.listaCondutoresSuspensos
            Return MyBase.Channel.listaCondutoresSuspensos(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are copied into the request wrapper before the call. The result is the
        ''' array taken from the response's [return] member.
        ''' </summary>
        Public Function listaCondutoresSuspensos(ByVal arg0 As condutorSuspensoED, ByVal arg1 As propriedadesLista) As condutorSuspensoED()
            Dim inValue As listaCondutoresSuspensos1 = New listaCondutoresSuspensos1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaCondutoresSuspensosResponse = CType(Me, GpnCondutorRNImpl).listaCondutoresSuspensos(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_buscaCombinacaoCategorias(ByVal request As buscaCombinacaoCategorias1) As buscaCombinacaoCategoriasResponse1 Implements GpnCondutorRNImpl.buscaCombinacaoCategorias
            Return MyBase.Channel.buscaCombinacaoCategorias(request)
        End Function
        
        ''' <summary>
        ''' The result is the categoriaEnum value carried in the response wrapper.
        ''' </summary>
        Public Function buscaCombinacaoCategorias(ByVal arg0 As condutorGpnED) As categoriaEnum
            Dim inValue As buscaCombinacaoCategorias1 = New buscaCombinacaoCategorias1()
            inValue.arg0 = arg0
            Dim retVal As buscaCombinacaoCategoriasResponse1 = CType(Me, GpnCondutorRNImpl).buscaCombinacaoCategorias(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_consultaFormRenachAtivoPorCodIndiv(ByVal request As consultaFormRenachAtivoPorCodIndiv1) As consultaFormRenachAtivoPorCodIndivResponse1 Implements GpnCondutorRNImpl.consultaFormRenachAtivoPorCodIndiv
            Return MyBase.Channel.consultaFormRenachAtivoPorCodIndiv(request)
        End Function
        
        ''' <summary>
        ''' Returns the String from the response as is. No check is made for Nothing or empty.
        ''' </summary>
        Public Function consultaFormRenachAtivoPorCodIndiv(ByVal arg0 As condutorGpnED) As String
            Dim inValue As consultaFormRenachAtivoPorCodIndiv1 = New consultaFormRenachAtivoPorCodIndiv1()
            inValue.arg0 = arg0
            Dim retVal As consultaFormRenachAtivoPorCodIndivResponse1 = CType(Me, GpnCondutorRNImpl).consultaFormRenachAtivoPorCodIndiv(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_consultaRenach(ByVal request As consultaRenach1) As consultaRenachResponse1 Implements GpnCondutorRNImpl.consultaRenach
            Return MyBase.Channel.consultaRenach(request)
        End Function
        
        ''' <summary>
        ''' The input type is processoPenalidadeED rather than condutorGpnED, but the
        ''' wrap-and-unwrap steps are the same.
        ''' </summary>
        Public Function consultaRenach(ByVal arg0 As processoPenalidadeED) As condutorGpnED
            Dim inValue As consultaRenach1 = New consultaRenach1()
            inValue.arg0 = arg0
            Dim retVal As consultaRenachResponse1 = CType(Me, GpnCondutorRNImpl).consultaRenach(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_pesquisaIndividuoInfoPessoaisHABRest(ByVal request As pesquisaIndividuoInfoPessoaisHABRest1) As pesquisaIndividuoInfoPessoaisHABRestResponse Implements GpnCondutorRNImpl.pesquisaIndividuoInfoPessoaisHABRest
            Return MyBase.Channel.pesquisaIndividuoInfoPessoaisHABRest(request)
        End Function
        
        ''' <summary>
        ''' The response's [return] holds an array of condutorGpnED, which is passed straight back
        ''' to the caller.
        ''' </summary>
        Public Function pesquisaIndividuoInfoPessoaisHABRest(ByVal arg0 As condutorGpnED) As condutorGpnED()
            Dim inValue As pesquisaIndividuoInfoPessoaisHABRest1 = New pesquisaIndividuoInfoPessoaisHABRest1()
            inValue.arg0 = arg0
            Dim retVal As pesquisaIndividuoInfoPessoaisHABRestResponse = CType(Me, GpnCondutorRNImpl).pesquisaIndividuoInfoPessoaisHABRest(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_consultaProcessosSiteCalmetec(ByVal request As consultaProcessosSiteCalmetec1) As consultaProcessosSiteCalmetecResponse Implements GpnCondutorRNImpl.consultaProcessosSiteCalmetec
            Return MyBase.Channel.consultaProcessosSiteCalmetec(request)
        End Function
        
        ''' <summary>
        ''' The result is an array of pesquisaProcessoED taken from
        ''' consultaProcessosSiteCalmetecResponse.
        ''' </summary>
        Public Function consultaProcessosSiteCalmetec(ByVal arg0 As condutorGpnED) As pesquisaProcessoED()
            Dim inValue As consultaProcessosSiteCalmetec1 = New consultaProcessosSiteCalmetec1()
            inValue.arg0 = arg0
            Dim retVal As consultaProcessosSiteCalmetecResponse = CType(Me, GpnCondutorRNImpl).consultaProcessosSiteCalmetec(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Another interface implementation that shares its name with the public overload. A
        ''' geraPdfConsultaCondutor1 argument selects this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function geraPdfConsultaCondutor(ByVal request As geraPdfConsultaCondutor1) As geraPdfConsultaCondutorResponse1 Implements GpnCondutorRNImpl.geraPdfConsultaCondutor
            Return MyBase.Channel.geraPdfConsultaCondutor(request)
        End Function
        
        ''' <summary>
        ''' Puts arg0 and arg1 into the request at Order 0 and Order 1, matching the wrapper
        ''' declared at the top of this file. The result is the pdfED object from the response.
        ''' </summary>
        Public Function geraPdfConsultaCondutor(ByVal arg0 As condutorGpnED, ByVal arg1 As Boolean) As pdfED
            Dim inValue As geraPdfConsultaCondutor1 = New geraPdfConsultaCondutor1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As geraPdfConsultaCondutorResponse1 = CType(Me, GpnCondutorRNImpl).geraPdfConsultaCondutor(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_pesquisaIndividuoHABRest(ByVal request As pesquisaIndividuoHABRest1) As pesquisaIndividuoHABRestResponse1 Implements GpnCondutorRNImpl.pesquisaIndividuoHABRest
            Return MyBase.Channel.pesquisaIndividuoHABRest(request)
        End Function
        
        ''' <summary>
        ''' Unlike pesquisaIndividuoInfoPessoaisHABRest, this operation returns a single
        ''' condutorGpnED rather than an array.
        ''' </summary>
        Public Function pesquisaIndividuoHABRest(ByVal arg0 As condutorGpnED) As condutorGpnED
            Dim inValue As pesquisaIndividuoHABRest1 = New pesquisaIndividuoHABRest1()
            inValue.arg0 = arg0
            Dim retVal As pesquisaIndividuoHABRestResponse1 = CType(Me, GpnCondutorRNImpl).pesquisaIndividuoHABRest(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCondutorWS_GpnCondutorRNImpl_listaCondutorNroFormCNH(ByVal request As listaCondutorNroFormCNH1) As listaCondutorNroFormCNHResponse Implements GpnCondutorRNImpl.listaCondutorNroFormCNH
            Return MyBase.Channel.listaCondutorNroFormCNH(request)
        End Function
        
        ''' <summary>
        ''' Returns the array that listaCondutorNroFormCNHResponse gathered from its repeated
        ''' "return" elements.
        ''' </summary>
        Public Function listaCondutorNroFormCNH(ByVal arg0 As condutorGpnED) As condutorGpnED()
            Dim inValue As listaCondutorNroFormCNH1 = New listaCondutorNroFormCNH1()
            inValue.arg0 = arg0
            Dim retVal As listaCondutorNroFormCNHResponse = CType(Me, GpnCondutorRNImpl).listaCondutorNroFormCNH(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
