Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports System.Xml

''' <summary>
''' The namespace must match the one in the stub's reply body, or the client would not find
''' EcoResult.
''' </summary>
<ServiceContract([Namespace]:="http://teste/")>
Public Interface IEco
    <OperationContract()>
    Function Eco(ByVal texto As String) As String
End Interface

Public Class SecurityBehaviorTests
    ''' <summary>
    ''' WSSE is the namespace of the Security header and UsernameToken; WSU is that of Timestamp.
    ''' </summary>
    Private Const WSSE As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"
    Private Const WSU As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd"

    ' As 008's Modulo.gSubSetaDadosSessao does: user and ticket in ClientCredentials, then the behaviour.
    <Fact>
    Public Sub ARequisicaoLevaOUsernameTokenEOTimestampDasCredenciaisDoCliente()
        Dim porta As Integer = PortaLivre()
        Dim ouvinte As New HttpListener
        ouvinte.Prefixes.Add("http://127.0.0.1:" & porta & "/")
        ouvinte.Start()
        Try
            Dim recebido As String = Nothing
            ' Serves exactly one request on a background task. It keeps the raw SOAP envelope the
            ' client sent and answers with a fixed reply.
            Dim servidor = Task.Run(Sub()
                                        Dim ctx = ouvinte.GetContext()
                                        Using leitor As New IO.StreamReader(ctx.Request.InputStream)
                                            recebido = leitor.ReadToEnd()
                                        End Using
                                        Dim resposta = Text.Encoding.UTF8.GetBytes("<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Body><EcoResponse xmlns=""http://teste/""><EcoResult>ok</EcoResult></EcoResponse></s:Body></s:Envelope>")
                                        ctx.Response.ContentType = "text/xml; charset=utf-8"
                                        ctx.Response.OutputStream.Write(resposta, 0, resposta.Length)
                                        ctx.Response.Close()
                                    End Sub)

            ' A plain BasicHttpBinding adds no message security, so any wsse:Security header
            ' captured must come from SecurityBehavior.
            Dim fabrica As New ChannelFactory(Of IEco)(New BasicHttpBinding, New EndpointAddress("http://127.0.0.1:" & porta & "/"))
            fabrica.Credentials.UserName.UserName = "ABC#123"
            fabrica.Credentials.UserName.Password = "TCK=t1"
            fabrica.Endpoint.Behaviors.Add(New SecurityBehavior)
            Assert.Equal("ok", fabrica.CreateChannel().Eco("x"))
            ' Waits up to ten seconds for the server task so that recebido is written before it is
            ' parsed.
            servidor.Wait(10000)

            Dim doc As New XmlDocument
            doc.LoadXml(recebido)
            Dim ns As New XmlNamespaceManager(doc.NameTable)
            ns.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")
            ns.AddNamespace("wsse", WSSE)
            ns.AddNamespace("wsu", WSU)
            Dim seg As XmlNode = doc.SelectSingleNode("/s:Envelope/s:Header/wsse:Security", ns)
            Assert.Equal("ABC#123", seg.SelectSingleNode("wsse:UsernameToken/wsse:Username", ns).InnerText)
            Assert.Equal("TCK=t1", seg.SelectSingleNode("wsse:UsernameToken/wsse:Password", ns).InnerText)
            ' Both times are parsed as UTC. The header must span exactly five minutes and have
            ' been created within a minute of now.
            Dim criado As Date = XmlConvert.ToDateTime(seg.SelectSingleNode("wsu:Timestamp/wsu:Created", ns).InnerText, XmlDateTimeSerializationMode.Utc)
            Dim expira As Date = XmlConvert.ToDateTime(seg.SelectSingleNode("wsu:Timestamp/wsu:Expires", ns).InnerText, XmlDateTimeSerializationMode.Utc)
            Assert.Equal(TimeSpan.FromMinutes(5), expira - criado)
            Assert.True(Math.Abs((Date.UtcNow - criado).TotalMinutes) < 1)
        Finally
            ' Closing the listener in Finally frees the port even when an assertion fails.
            ouvinte.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Binding to port 0 lets the system pick a free port, which is read and released. Another
    ''' process could take it before HttpListener binds.
    ''' </summary>
    Private Shared Function PortaLivre() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim porta As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return porta
    End Function
End Class
