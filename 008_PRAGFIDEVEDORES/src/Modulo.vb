Imports JalsaRia.CFunGen
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports Teltalix.Infra.Servico.Cliente
Imports JalsaRia

Module Modulo

    ''' <summary>
    ''' Stays Nothing until Geral's constructor runs. goFisJur and PegaAmbiente read this field
    ''' directly.
    ''' </summary>
    Private moGeral As CGeralPRA
    Public Property goGeral() As CGeralPRA
        Get
            Return moGeral
        End Get
        Set(ByVal value As CGeralPRA)
            moGeral = value
        End Set

    End Property

    Public ReadOnly Property goFisJur() As ObveTra.CFisJur
        Get
            Return CType(moGeral.ObjFisJur, ObveTra.CFisJur)
        End Get
    End Property

    Public ReadOnly Property goTrataBD() As ObveTra.GDDtrataBD
        Get
            Return CType(goGeral.TrataBD, ObveTra.GDDtrataBD)
        End Get
    End Property

    ''' <summary>
    ''' Transport security is used when the environment's address is HTTPS; a plain HTTP address
    ''' goes without it. It also allows replies up to 650,000,000 bytes and waits up to 5 minutes
    ''' for a send.
    ''' </summary>
    Function GetBind() As BasicHttpBinding
        Dim oBind As New BasicHttpBinding
        oBind.MaxReceivedMessageSize = 650000000
        If EnderecoBase().StartsWith(Uri.UriSchemeHttps & ":", StringComparison.OrdinalIgnoreCase) Then
            oBind.Security.Mode = BasicHttpSecurityMode.Transport
        Else
            oBind.Security.Mode = BasicHttpSecurityMode.None
        End If
        oBind.ReaderQuotas.MaxStringContentLength = 2140000000
        oBind.SendTimeout = New TimeSpan(0, 5, 0)
        Return oBind
    End Function

    ''' <summary>
    ''' Environment 0, 1 or 2 picks the base URL from the settings. For tipoWS "X" it appends
    ''' "XRNImpl/XRNImplService". Any other environment leaves the base empty, so the URI is not
    ''' absolute and the constructor's error is rethrown wrapped.
    ''' </summary>
    Function GetEndpointAddress(ByVal tipoWS As String) As EndpointAddress
        Try
            Dim siteBase As String = EnderecoBase()
            Dim partEnd As String = "[nome_ws]RNImpl/[nome_ws]RNImplService"
            siteBase = siteBase & Replace(partEnd, "[nome_ws]", tipoWS)
            Dim addressEndPoint As New EndpointAddress(siteBase)
            Return addressEndPoint
        Catch ex As Exception
            Throw New Exception("Erro na tentativa de setar a localização do servidor!", ex)
        End Try
    End Function

    ''' <summary>
    ''' Base address of the services of the current environment, as the settings give it.
    ''' </summary>
    Private Function EnderecoBase() As String
        Select Case PegaAmbiente()
            Case 0 'PRODUÇÃO
                Return My.Settings.EnderecoServicosProducao
            Case 1 'DESENVOLVIMENTO
                Return My.Settings.EnderecoServicosDesenvolvimento
            Case 2 ' HOMOLOGAÇÃO
                Return My.Settings.EnderecoServicosHomologacao
        End Select
        Return ""
    End Function

    Public Function PegaAmbiente() As Integer
        Try
            Return moGeral.MDI.objSysCOM.Ambiente()
        Catch ex As Exception
            Throw New Exception("Ocorreu um erro ao setar o ambiente.", ex)
        End Try
    End Function

    ''' <summary>
    ''' Requires a session ticket and throws if none is found. The object is late bound, so it must
    ''' expose ClientCredentials and Endpoint.
    ''' </summary>
    Public Sub gSubSetaDadosSessao(ByRef oWebService As Object)
        Dim lssCodETicket As String = ""
        Try
            If Not goGeral.MDI.objSysCOM.GetObjSessao("LG30JV3gT30", lssCodETicket) Then
                Throw New Exception("Não foi possível buscar o Ticket")
            End If
            oWebService.ClientCredentials.UserName.UserName = "#"
            oWebService.ClientCredentials.UserName.Password = "TCK=" & lssCodETicket
            ' Call once per client and before its channel opens. A second call adds a duplicate
            ' behavior type.
            oWebService.Endpoint.Behaviors.Add(New SecurityBehavior)
        Catch ex As Exception
            Throw New Exception("Erro na tentativa de setar os dados da sessão", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Closes a service client once its calls are done. One that fails to close (a faulted
    ''' channel) is aborted instead, so that no channel stays open. Nothing is ignored.
    ''' </summary>
    Public Sub FechaCliente(ByVal oCliente As ICommunicationObject)
        If oCliente Is Nothing Then Exit Sub
        Try
            oCliente.Close()
        Catch
            oCliente.Abort()
        End Try
    End Sub

End Module
