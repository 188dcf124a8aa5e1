''' <summary>
''' Holds the organization code, registration and password a service client signs in with, plus a
''' session flag fixed when the object is built. It creates one UsernameTokenConfig bound to itself,
''' which reads these fields each time it is called, so later changes through the setters show up in
''' the token's username and password.
''' </summary>
Public Class ServicoConfig
    Private m_matricula As String
    Private m_siglaOrganizacao As String
    Private m_senha As String
    ''' <summary>
    ''' Defaults to True, so the parameterless constructor gives session mode; only the constructors
    ''' can change it.
    ''' </summary>
    Private m_sessao As Boolean = True
    Private m_usernameToken As UsernameTokenConfig = New UsernameTokenConfig(Me)

    Public Sub New()
    End Sub

    Public Sub New(ByVal siglaOrganizacao As String, ByVal matricula As String, ByVal senha As String, Optional ByVal sessao As Boolean = True)
        ' Chaining here runs the field initializers, including creating the token, before the
        ' credentials are assigned.
        Me.New()
        Me.m_siglaOrganizacao = siglaOrganizacao
        Me.m_matricula = matricula
        Me.m_senha = senha
        Me.m_sessao = sessao
    End Sub

    Public Sub New(ByVal sessao As Boolean)
        Me.New()
        Me.m_sessao = sessao
    End Sub

    Public Property SiglaOrganizacao() As String
        Get
            Return Me.m_siglaOrganizacao
        End Get
        Set(ByVal Value As String)
            Me.m_siglaOrganizacao = Value
        End Set
    End Property

    Public Property Matricula() As String
        Get
            Return Me.m_matricula
        End Get
        Set(ByVal Value As String)
            Me.m_matricula = Value
        End Set
    End Property

    Public Property Senha() As String
        Get
            Return Me.m_senha
        End Get
        Set(ByVal Value As String)
            Me.m_senha = Value
        End Set
    End Property

    Public ReadOnly Property Sessao() As Boolean
        Get
            Return Me.m_sessao
        End Get
    End Property

    Public ReadOnly Property UsernameToken() As UsernameTokenConfig
        Get
            Return Me.m_usernameToken
        End Get
    End Property
End Class
