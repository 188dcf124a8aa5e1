Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Xml

''' <summary>
''' Comportamento de endpoint do cliente: cada requisição leva o cabeçalho WS-Security com o
''' Timestamp e o UsernameToken. Sem ServicoConfig, usuário e senha vêm do
''' ClientCredentials.UserName do cliente na hora do envio (usuário "sigla#matricula").
''' </summary>
Public Class SecurityBehavior
    Implements IEndpointBehavior

    Private m_servicoConfig As ServicoConfig

    Public Sub New()
    End Sub

    Public Sub New(ByVal servConf As ServicoConfig)
        Me.m_servicoConfig = servConf
    End Sub

    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        ' The ClientCredentials behavior is looked up once, when the behavior is applied. The
        ' inspector keeps a reference to it and reads its user name and password only when each
        ' request is sent.
        clientRuntime.MessageInspectors.Add(New SecurityInspector(Me.m_servicoConfig, endpoint.Behaviors.Find(Of ClientCredentials)()))
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

End Class

Friend Class SecurityInspector
    Implements IClientMessageInspector

    ''' <summary>
    ''' When this is Nothing, BeforeSendRequest builds a new ServicoConfig on every send instead of
    ''' reusing one.
    ''' </summary>
    Private m_servicoConfig As ServicoConfig
    Private m_credenciais As ClientCredentials

    Public Sub New(ByVal servConf As ServicoConfig, ByVal credenciais As ClientCredentials)
        Me.m_servicoConfig = servConf
        Me.m_credenciais = credenciais
    End Sub

    Public Function BeforeSendRequest(ByRef request As Message, ByVal channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
        Dim servConf As ServicoConfig = Me.m_servicoConfig

        ' An explicit ServicoConfig always wins, and any ClientCredentials set on the client are
        ' then ignored.
        If IsNothing(servConf) Then
            servConf = New ServicoConfig()
            ' When there are no credentials or no user name, the new ServicoConfig is used with
            ' none of its fields set here.
            If Not IsNothing(Me.m_credenciais) AndAlso Not IsNothing(Me.m_credenciais.UserName.UserName) Then
                Dim usuario As String = Me.m_credenciais.UserName.UserName
                ' The name is split at the first '#' only. For example, "ABC#123" gives sigla
                ' "ABC" and matricula "123", and "A#B#C" gives "A" and "B#C".
                Dim pos As Integer = usuario.IndexOf("#")
                If pos < 0 Then
                    ' Without a '#', the whole name becomes the sigla and Matricula is left unset.
                    servConf.SiglaOrganizacao = usuario
                Else
                    servConf.SiglaOrganizacao = usuario.Substring(0, pos)
                    servConf.Matricula = usuario.Substring(pos + 1)
                End If
                servConf.Senha = Me.m_credenciais.UserName.Password
            End If
        End If

        ' A new header is added to every outgoing request. Returning Nothing passes no correlation
        ' state to AfterReceiveReply.
        request.Headers.Add(New SecurityHeader(servConf.UsernameToken))
        Return Nothing
    End Function

    Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
    End Sub

End Class

''' <summary>
''' wsse:Security com o wsu:Timestamp (válido por 5 minutos) e o wsse:UsernameToken com a senha em
''' texto.
''' </summary>
Friend Class SecurityHeader
    Inherits MessageHeader

    Private Const WSSE As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"
    Private Const WSU As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd"
    Private Const PASSWORD_TEXT As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-username-token-profile-1.0#PasswordText"

    Private m_usernameToken As UsernameTokenConfig

    Public Sub New(ByVal usernameToken As UsernameTokenConfig)
        Me.m_usernameToken = usernameToken
    End Sub

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Security"
        End Get
    End Property

    Public Overrides ReadOnly Property [Namespace]() As String
        Get
            Return WSSE
        End Get
    End Property

    Public Overrides ReadOnly Property MustUnderstand() As Boolean
        Get
            ' With mustUnderstand set, the receiving side must process this header or reject the
            ' message.
            Return True
        End Get
    End Property

    Protected Overrides Sub OnWriteStartHeader(ByVal writer As XmlDictionaryWriter, ByVal messageVersion As MessageVersion)
        writer.WriteStartElement("wsse", Me.Name, Me.Namespace)
        ' The wsu namespace is declared on the Security element, so the Timestamp and its Id can
        ' use that prefix.
        writer.WriteXmlnsAttribute("wsu", WSU)
        Me.WriteHeaderAttributes(writer, messageVersion)
    End Sub

    Protected Overrides Sub OnWriteHeaderContents(ByVal writer As XmlDictionaryWriter, ByVal messageVersion As MessageVersion)
        Dim agora As Date = Date.UtcNow
        Dim ts As New Timestamp

        ' Each write gets a fresh Id: "TS-" followed by 32 hex digits with no hyphens.
        ts.Id = "TS-" & Guid.NewGuid.ToString("N")
        ' Subtracting the tick remainder cuts the time down to whole seconds. For example,
        ' 12:00:07.8 becomes 12:00:07.
        ts.Created = New Date(agora.Ticks - agora.Ticks Mod TimeSpan.TicksPerSecond, DateTimeKind.Utc)
        ' Expires is counted from the truncated Created value, so 12:00:07 expires at 12:05:07.
        ts.Expires = ts.Created.AddMinutes(5)
        Dim nsTs As New Serialization.XmlSerializerNamespaces
        nsTs.Add("wsu", WSU)
        Dim serializador As New Serialization.XmlSerializer(GetType(Timestamp))
        ' The wsu prefix passed here makes the serialized Timestamp use the namespace declared on
        ' the Security element.
        serializador.Serialize(writer, ts, nsTs)

        writer.WriteStartElement("wsse", "UsernameToken", WSSE)
        writer.WriteElementString("wsse", "Username", WSSE, Me.m_usernameToken.Username())
        writer.WriteStartElement("wsse", "Password", WSSE)
        ' The PasswordText type tells the receiver that the password is sent as readable text.
        writer.WriteAttributeString("Type", PASSWORD_TEXT)
        writer.WriteString(Me.m_usernameToken.Password())
        ' The first EndElement closes Password and the second closes UsernameToken. The Security
        ' element itself is closed by the base MessageHeader.
        writer.WriteEndElement()
        writer.WriteEndElement()
    End Sub

End Class
