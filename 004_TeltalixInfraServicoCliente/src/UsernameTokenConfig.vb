''' <summary>
''' Builds username token credentials from its ServicoConfig on each call. The username joins the
''' organization code and registration with "#", and the password gets a "$" prefix when the session
''' flag is off.
''' </summary>
Public Class UsernameTokenConfig
    Private servicoConfig As ServicoConfig

    Private Sub New()
        ' não-operacional
    End Sub

    Public Sub New(ByVal servConf As ServicoConfig)
        MyBase.New()
        Me.servicoConfig = servConf
    End Sub

    Function Username() As String
        Return Me.servicoConfig.SiglaOrganizacao & "#" & Me.servicoConfig.Matricula
    End Function

    Function Password() As String
        Dim credencial As String = Me.servicoConfig.Senha

        If Me.servicoConfig.Sessao Then
            Return credencial
        Else
            Return "$" & credencial
        End If
    End Function
End Class
