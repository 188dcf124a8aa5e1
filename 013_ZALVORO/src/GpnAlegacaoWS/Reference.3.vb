' Builds a WCF client for a remote alegação service, plus the request and response message types
' used by its lista and listaAlegacoesDoTipoProcessoPenalidade operations. Each operation on
' GpnAlegacaoRNImplClient has two layers. The first is a method taking plain arguments, which
' packs them into a request message object. The second is an interface implementation that sends
' that object over the ClientBase channel and hands back the response message. The first layer
' reaches the second by casting Me to GpnAlegacaoRNImpl, then returns the response's return member
' or drops the response when the operation has no result.
Option Strict On
Option Explicit On

Imports System.ServiceModel


Namespace GpnAlegacaoWS
    
    ''' <summary>
    ''' Response body for lista. IsWrapped puts the single body part inside a listaResponse wrapper
    ''' element in the service namespace, and the reply's alegacaoED items are read from there into
    ''' the return array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Order 0 makes this the first and only body part. The element name is given explicitly as
        ''' return, so renaming the field would not change the XML, and Unqualified means the
        ''' element carries no namespace. The brackets only escape the VB keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As alegacaoED()
        
        ''' <summary>
        ''' Leaves return as Nothing until the serializer or a caller fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built with its array already set.
        ''' </summary>
        Public Sub New(ByVal [return] As alegacaoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for listaAlegacoesDoTipoProcessoPenalidade. The wire name comes from
    ''' WrapperName, so the trailing 1 in the class name never reaches the XML.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaAlegacoesDoTipoProcessoPenalidade", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaAlegacoesDoTipoProcessoPenalidade1
        
        ''' <summary>
        ''' The attribute gives no element name, so the element is named after this field, arg0.
        ''' Renaming the field therefore changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoTipoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As alegacaoTipoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for the same operation, read from a
    ''' listaAlegacoesDoTipoProcessoPenalidadeResponse wrapper element.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaAlegacoesDoTipoProcessoPenalidadeResponse", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaAlegacoesDoTipoProcessoPenalidadeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As alegacaoTipoPenalidadeED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As alegacaoTipoPenalidadeED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Each instance owns one channel to the service. EditorBrowsable Advanced hides the
    ''' message-based interface methods from IntelliSense by default, leaving the argument-based
    ''' methods as the usual entry points.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnAlegacaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnAlegacaoWS.GpnAlegacaoRNImpl)
        Implements GpnAlegacaoWS.GpnAlegacaoRNImpl
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration file. ClientBase
        ''' throws if it finds no such endpoint, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element with this name from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding from the named configuration but sends to remoteAddress instead of the
        ''' configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAlegacaoWS_GpnAlegacaoRNImpl_desativa(ByVal request As GpnAlegacaoWS.desativa1) As GpnAlegacaoWS.desativaResponse1 Implements GpnAlegacaoWS.GpnAlegacaoRNImpl.desativa
            ' Sends the request message unchanged and returns the raw response. MyBase.Channel is
            ' the typed channel ClientBase creates for the contract.
            Return MyBase.Channel.desativa(request)
        End Function
        
        Public Sub desativa(ByVal arg0 As GpnAlegacaoWS.alegacaoED)
            Dim inValue As GpnAlegacaoWS.desativa1 = New GpnAlegacaoWS.desativa1()
            inValue.arg0 = arg0
            ' The cast routes the call through the interface, so it lands on the prefixed
            ' implementation above. The reply carries nothing the caller needs, so retVal is
            ' discarded, but a fault from the service still surfaces here as an exception.
            Dim retVal As GpnAlegacaoWS.desativaResponse1 = CType(Me,GpnAlegacaoWS.GpnAlegacaoRNImpl).desativa(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAlegacaoWS_GpnAlegacaoRNImpl_inclui(ByVal request As GpnAlegacaoWS.inclui1) As GpnAlegacaoWS.incluiResponse1 Implements GpnAlegacaoWS.GpnAlegacaoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        Public Function inclui(ByVal arg0 As GpnAlegacaoWS.alegacaoED) As GpnAlegacaoWS.alegacaoED
            Dim inValue As GpnAlegacaoWS.inclui1 = New GpnAlegacaoWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As GpnAlegacaoWS.incluiResponse1 = CType(Me,GpnAlegacaoWS.GpnAlegacaoRNImpl).inclui(inValue)
            ' Returns the alegacaoED from the response's return element, not the arg0 that was
            ' sent.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function associaAlegacaoTipoPenalidade(ByVal request As GpnAlegacaoWS.associaAlegacaoTipoPenalidade1) As GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse1 Implements GpnAlegacaoWS.GpnAlegacaoRNImpl.associaAlegacaoTipoPenalidade
            Return MyBase.Channel.associaAlegacaoTipoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' The single object and both arrays go into the request in the same positions they arrive
        ''' in. Nothing here checks, merges or copies them.
        ''' </summary>
        Public Sub associaAlegacaoTipoPenalidade(ByVal arg0 As GpnAlegacaoWS.tipoProcessoPenalidadeED, ByVal arg1() As GpnAlegacaoWS.alegacaoED, ByVal arg2() As GpnAlegacaoWS.alegacaoED)
            Dim inValue As GpnAlegacaoWS.associaAlegacaoTipoPenalidade1 = New GpnAlegacaoWS.associaAlegacaoTipoPenalidade1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse1 = CType(Me,GpnAlegacaoWS.GpnAlegacaoRNImpl).associaAlegacaoTipoPenalidade(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAlegacaoWS_GpnAlegacaoRNImpl_altera(ByVal request As GpnAlegacaoWS.altera1) As GpnAlegacaoWS.alteraResponse1 Implements GpnAlegacaoWS.GpnAlegacaoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        Public Sub altera(ByVal arg0 As GpnAlegacaoWS.alegacaoED)
            Dim inValue As GpnAlegacaoWS.altera1 = New GpnAlegacaoWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As GpnAlegacaoWS.alteraResponse1 = CType(Me,GpnAlegacaoWS.GpnAlegacaoRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this implementation keeps the plain name lista. It and the
        ''' overload below differ only by parameter types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As GpnAlegacaoWS.lista1) As GpnAlegacaoWS.listaResponse Implements GpnAlegacaoWS.GpnAlegacaoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        Public Function lista(ByVal arg0 As GpnAlegacaoWS.alegacaoED, ByVal arg1 As GpnAlegacaoWS.propriedadesLista) As GpnAlegacaoWS.alegacaoED()
            Dim inValue As GpnAlegacaoWS.lista1 = New GpnAlegacaoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Overload resolution picks the lista1-based method because inValue is a lista1, and
            ' the cast sends the call through the interface.
            Dim retVal As GpnAlegacaoWS.listaResponse = CType(Me,GpnAlegacaoWS.GpnAlegacaoRNImpl).lista(inValue)
            ' Hands back the array exactly as it was deserialized from the reply.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAlegacaoWS_GpnAlegacaoRNImpl_listaAlegacoesDoTipoProcessoPenalidade(ByVal request As GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade1) As GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidadeResponse Implements GpnAlegacaoWS.GpnAlegacaoRNImpl.listaAlegacoesDoTipoProcessoPenalidade
            Return MyBase.Channel.listaAlegacoesDoTipoProcessoPenalidade(request)
        End Function
        
        Public Function listaAlegacoesDoTipoProcessoPenalidade(ByVal arg0 As GpnAlegacaoWS.alegacaoTipoPenalidadeED) As GpnAlegacaoWS.alegacaoTipoPenalidadeED()
            Dim inValue As GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade1 = New GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade1()
            inValue.arg0 = arg0
            ' Same pattern as lista. The request-message implementation has a prefixed name, so
            ' the interface cast is what reaches it.
            Dim retVal As GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidadeResponse = CType(Me,GpnAlegacaoWS.GpnAlegacaoRNImpl).listaAlegacoesDoTipoProcessoPenalidade(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
