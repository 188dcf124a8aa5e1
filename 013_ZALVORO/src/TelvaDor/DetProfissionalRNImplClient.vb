' Calls the remote DetProfissionalRNImpl service through a WCF channel supplied by ClientBase.
' Each operation comes in two forms. One takes a request object, implements the contract interface
' and passes the request straight to MyBase.Channel. The other takes plain arguments, builds the
' request, calls the first form through the interface and returns the response's return member.
' The channel uses the endpoint picked by the constructor and opens on the first call, the caller
' must close or abort the client afterwards, and service or transport failures surface as
' exceptions that nothing here catches.
Option Strict On
Option Explicit On

Imports System

Namespace TelvaDor

    ''' <summary>
    ''' DebuggerStepThrough lets the debugger pass over these forwarding members and stop in the
    ''' caller instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DetProfissionalRNImplClient
        Inherits System.ServiceModel.ClientBase(Of TelvaDor.DetProfissionalRNImpl)
        Implements TelvaDor.DetProfissionalRNImpl

        ''' <summary>
        ''' Uses the configuration endpoint for the DetProfissionalRNImpl contract. ClientBase
        ''' throws if configuration holds none, or more than one without a name is chosen.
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
        ''' Takes binding and behaviours from the named endpoint but replaces its address with
        ''' remoteAddress, parsed from a string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration, since both binding and address come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' EditorBrowsable Advanced hides this request-object form from IntelliSense, leaving the
        ''' argument overload below in view. The request is sent unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As TelvaDor.listaRequest) As TelvaDor.listaResponse Implements TelvaDor.DetProfissionalRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' For example, lista(filtro, props) places filtro in listaRequest.arg0 and props in arg1,
        ''' sends the request and returns the profissionalED array read from listaResponse.
        ''' </summary>
        Public Function lista(ByVal arg0 As TelvaDor.profissionalPesqED, ByVal arg1 As TelvaDor.propriedadesLista) As TelvaDor.profissionalED()
            Dim inValue As TelvaDor.listaRequest = New TelvaDor.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As TelvaDor.listaResponse = CType(Me,TelvaDor.DetProfissionalRNImpl).lista(inValue)
            ' The brackets escape the Visual Basic keyword Return so the response member of that
            ' name can be read.
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pesquisaProfissionalPorAtividade(ByVal request As TelvaDor.pesquisaProfissionalPorAtividadeRequest) As TelvaDor.pesquisaProfissionalPorAtividadeResponse Implements TelvaDor.DetProfissionalRNImpl.pesquisaProfissionalPorAtividade
            Return MyBase.Channel.pesquisaProfissionalPorAtividade(request)
        End Function

        Public Function pesquisaProfissionalPorAtividade(ByVal arg0 As TelvaDor.tipoProfissionalPesqED, ByVal arg1 As TelvaDor.propriedadesLista) As TelvaDor.profissionalED()
            Dim inValue As TelvaDor.pesquisaProfissionalPorAtividadeRequest = New TelvaDor.pesquisaProfissionalPorAtividadeRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As TelvaDor.pesquisaProfissionalPorAtividadeResponse = CType(Me,TelvaDor.DetProfissionalRNImpl).pesquisaProfissionalPorAtividade(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implements contaListaProfis under another public name. On this class, the plain name
        ''' contaListaProfis therefore refers only to the argument form below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TelvaDor_DetProfissionalRNImpl_contaListaProfis(ByVal request As TelvaDor.contaListaProfisRequest) As TelvaDor.contaListaProfisResponse1 Implements TelvaDor.DetProfissionalRNImpl.contaListaProfis
            Return MyBase.Channel.contaListaProfis(request)
        End Function

        Public Function contaListaProfis(ByVal arg0 As TelvaDor.profisPesqED) As Long
            Dim inValue As TelvaDor.contaListaProfisRequest = New TelvaDor.contaListaProfisRequest()
            inValue.arg0 = arg0
            ' The call goes through the interface so it reaches the Implements member whatever its
            ' public name; here that member is TelvaDor_DetProfissionalRNImpl_contaListaProfis.
            Dim retVal As TelvaDor.contaListaProfisResponse1 = CType(Me,TelvaDor.DetProfissionalRNImpl).contaListaProfis(inValue)
            ' Returns the Long count straight from the response. A failed call throws instead of
            ' returning a value.
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TelvaDor_DetProfissionalRNImpl_listaProfis(ByVal request As TelvaDor.listaProfisRequest) As TelvaDor.listaProfisResponse1 Implements TelvaDor.DetProfissionalRNImpl.listaProfis
            Return MyBase.Channel.listaProfis(request)
        End Function

        ''' <summary>
        ''' Takes and returns a profisPesqED, but the returned object is the one read from the
        ''' reply, not the instance passed in. Callers must use the return value to see what the
        ''' service sent back.
        ''' </summary>
        Public Function listaProfis(ByVal arg0 As TelvaDor.profisPesqED) As TelvaDor.profisPesqED
            Dim inValue As TelvaDor.listaProfisRequest = New TelvaDor.listaProfisRequest()
            inValue.arg0 = arg0
            Dim retVal As TelvaDor.listaProfisResponse1 = CType(Me,TelvaDor.DetProfissionalRNImpl).listaProfis(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaProfis3(ByVal request As TelvaDor.listaProfis3Request) As TelvaDor.listaProfis3Response Implements TelvaDor.DetProfissionalRNImpl.listaProfis3
            Return MyBase.Channel.listaProfis3(request)
        End Function

        ''' <summary>
        ''' Same pattern as lista: arg0 and arg1 fill listaProfis3Request, and the profissionalED
        ''' array is unwrapped from the reply.
        ''' </summary>
        Public Function listaProfis3(ByVal arg0 As TelvaDor.profisPesqED, ByVal arg1 As TelvaDor.propriedadesLista) As TelvaDor.profissionalED()
            Dim inValue As TelvaDor.listaProfis3Request = New TelvaDor.listaProfis3Request()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As TelvaDor.listaProfis3Response = CType(Me,TelvaDor.DetProfissionalRNImpl).listaProfis3(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TelvaDor_DetProfissionalRNImpl_consultaProfis(ByVal request As TelvaDor.consultaProfisRequest) As TelvaDor.consultaProfisResponse1 Implements TelvaDor.DetProfissionalRNImpl.consultaProfis
            Return MyBase.Channel.consultaProfis(request)
        End Function

        Public Function consultaProfis(ByVal arg0 As TelvaDor.profissionalED) As TelvaDor.profissionalED
            Dim inValue As TelvaDor.consultaProfisRequest = New TelvaDor.consultaProfisRequest()
            inValue.arg0 = arg0
            Dim retVal As TelvaDor.consultaProfisResponse1 = CType(Me,TelvaDor.DetProfissionalRNImpl).consultaProfis(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TelvaDor_DetProfissionalRNImpl_consultaNomeProfis(ByVal request As TelvaDor.consultaNomeProfisRequest) As TelvaDor.consultaNomeProfisResponse1 Implements TelvaDor.DetProfissionalRNImpl.consultaNomeProfis
            Return MyBase.Channel.consultaNomeProfis(request)
        End Function

        ''' <summary>
        ''' Sends a full profissionalED and returns only the String carried in the reply's return
        ''' member.
        ''' </summary>
        Public Function consultaNomeProfis(ByVal arg0 As TelvaDor.profissionalED) As String
            Dim inValue As TelvaDor.consultaNomeProfisRequest = New TelvaDor.consultaNomeProfisRequest()
            inValue.arg0 = arg0
            Dim retVal As TelvaDor.consultaNomeProfisResponse1 = CType(Me,TelvaDor.DetProfissionalRNImpl).consultaNomeProfis(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TelvaDor_DetProfissionalRNImpl_listaProfisVinc(ByVal request As TelvaDor.listaProfisVincRequest) As TelvaDor.listaProfisVincResponse1 Implements TelvaDor.DetProfissionalRNImpl.listaProfisVinc
            Return MyBase.Channel.listaProfisVinc(request)
        End Function

        ''' <summary>
        ''' Takes the same profisPesqED input as consultaProfisVinc below, but returns a
        ''' profisPesqED rather than a single profissionalED.
        ''' </summary>
        Public Function listaProfisVinc(ByVal arg0 As TelvaDor.profisPesqED) As TelvaDor.profisPesqED
            Dim inValue As TelvaDor.listaProfisVincRequest = New TelvaDor.listaProfisVincRequest()
            inValue.arg0 = arg0
            Dim retVal As TelvaDor.listaProfisVincResponse1 = CType(Me,TelvaDor.DetProfissionalRNImpl).listaProfisVinc(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TelvaDor_DetProfissionalRNImpl_consultaProfisVinc(ByVal request As TelvaDor.consultaProfisVincRequest) As TelvaDor.consultaProfisVincResponse1 Implements TelvaDor.DetProfissionalRNImpl.consultaProfisVinc
            Return MyBase.Channel.consultaProfisVinc(request)
        End Function

        ''' <summary>
        ''' Unwraps one profissionalED from consultaProfisVincResponse1. Whatever the reply holds in
        ''' its return member is passed back unchanged.
        ''' </summary>
        Public Function consultaProfisVinc(ByVal arg0 As TelvaDor.profisPesqED) As TelvaDor.profissionalED
            Dim inValue As TelvaDor.consultaProfisVincRequest = New TelvaDor.consultaProfisVincRequest()
            inValue.arg0 = arg0
            Dim retVal As TelvaDor.consultaProfisVincResponse1 = CType(Me,TelvaDor.DetProfissionalRNImpl).consultaProfisVinc(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
