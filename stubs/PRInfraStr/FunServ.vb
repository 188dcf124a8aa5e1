' Stand-in for PRInfraStr.Servidor.FunServ (the PRInfraStr framework is not in this tree): the
' logged-on session (getMTM) and the factory of the SOAP clients of the SIT/SCA systems
' (CreateObjWebService). The services' address comes from a setting, never from the code.
Imports System.ServiceModel

Namespace Servidor

    Public Class FunServ

        ''' <summary>
        ''' Base address of the SIT/SCA services: the appSettings key "PRInfraStr.EnderecoServicos"
        ''' of the program's configuration, or the SOAP stand-in on this machine when it has none.
        ''' Setting it here takes the place of the configuration.
        ''' </summary>
        Public Shared Property EnderecoServicos() As String
            Get
                If msEnderecoServicos Is Nothing Then
                    msEnderecoServicos = System.Configuration.ConfigurationManager.AppSettings("PRInfraStr.EnderecoServicos")
                    If String.IsNullOrEmpty(msEnderecoServicos) Then msEnderecoServicos = "http://127.0.0.1:8089/"
                End If
                Return msEnderecoServicos
            End Get
            Set(ByVal value As String)
                msEnderecoServicos = value
            End Set
        End Property
        Private Shared msEnderecoServicos As String

        ''' <summary>
        ''' The session of the program: the one CSysCom of the COM server (Operador, Setor, Cliente,
        ''' TeltalixLogado, CalmetecLogado…). Nothing before the program has made it.
        ''' </summary>
        Public Shared ReadOnly Property getMTM() As ObveTra.CSysCom
            Get
                Return JalsaRia.CFunGen.pSysComInterno
            End Get
        End Property

        ''' <summary>
        ''' A client of type tipoCliente (a ClientBase of a SOAP contract) for the service of system
        ''' sSistema: EnderecoServicos + sSistema + "/" + the contract's name, e.g.
        ''' http://127.0.0.1:8089/sit/TalonarioSoap. HTTPS goes with transport security, HTTP
        ''' without. bSessao hands the session's ticket to the service as its user name.
        ''' </summary>
        Public Shared Function CreateObjWebService(ByVal tipoCliente As Type, ByVal sSistema As String, ByVal bSessao As Boolean) As Object
            Try
                Dim sEndereco As String = EnderecoServicos
                If Not sEndereco.EndsWith("/") Then sEndereco &= "/"
                Dim tipoContrato As Type = tipoCliente.BaseType.GetGenericArguments()(0)
                Dim oBind As New BasicHttpBinding
                oBind.MaxReceivedMessageSize = 650000000
                oBind.ReaderQuotas.MaxStringContentLength = 2140000000
                If sEndereco.StartsWith(Uri.UriSchemeHttps & ":", StringComparison.OrdinalIgnoreCase) Then
                    oBind.Security.Mode = BasicHttpSecurityMode.Transport
                Else
                    oBind.Security.Mode = BasicHttpSecurityMode.None
                End If
                Dim oEndereco As New EndpointAddress(sEndereco & sSistema & "/" & tipoContrato.Name)
                Dim oCliente As Object = Activator.CreateInstance(tipoCliente, oBind, oEndereco)
                If bSessao Then
                    Dim sTicket As Object = Nothing
                    If getMTM IsNot Nothing AndAlso getMTM.GetObjSessao("LG30JV3gT30", sTicket) Then
                        oCliente.ClientCredentials.UserName.UserName = "#"
                        oCliente.ClientCredentials.UserName.Password = "TCK=" & CStr(sTicket)
                    End If
                End If
                Return oCliente
            Catch ex As Exception
                Throw New Exception("Erro ao criar o cliente do serviço " & tipoCliente.Name & ".", ex)
            End Try
        End Function

    End Class

End Namespace
