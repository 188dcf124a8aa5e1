' Creates a channel to the email service over BasicHttpBinding. Each call builds a new binding,
' factory and channel, and the latest channel is kept in a shared field.
Imports System.ServiceModel
Imports ZALVORO.GpnEmailWS
Public Class GerenciadorProxy

    Private Shared oEmail As IEmailWS

    Public Shared Function AbrirProxyEmail() As IEmailWS
        Dim binding As BasicHttpBinding = New BasicHttpBinding()
        ' Caps the received message size and every reader quota at 500000, so responses beyond
        ' those limits are rejected.
        binding.MaxReceivedMessageSize = 500000
        binding.ReaderQuotas.MaxArrayLength = 500000
        binding.ReaderQuotas.MaxBytesPerRead = 500000
        binding.ReaderQuotas.MaxDepth = 500000
        binding.ReaderQuotas.MaxNameTableCharCount = 500000
        binding.ReaderQuotas.MaxStringContentLength = 500000
        ' The endpoint address comes from PSSessionManager, looked up by application email and key
        ' EmailWS.svc each time a proxy is opened.
        Dim ef = New EndpointAddress(LeParametro("email", "EmailWS.svc"))
        Dim cf = New ChannelFactory(Of IEmailWS)(binding, ef)
        oEmail = cf.CreateChannel()
        Return oEmail
    End Function

    Private Shared Function LeParametro(ByVal aplicacao As String, sParam As String) As String
        Dim oLeParametro As New GerenciadorPS.PSSessionManager
        Dim sConteudo = oLeParametro.ObterURLServicosWS(aplicacao, sParam)
        Return sConteudo
    End Function

End Class
