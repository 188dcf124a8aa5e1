Namespace Seguranca

    ''' <summary>
    ''' Credencial do usuario; o TipoSeguranca diz quais campos o identificam: CodUsuario (SoeWeb)
    ''' ou SiglaOrganizacao e Matricula (SoeIbm).
    ''' </summary>
    <Serializable()> _
    Public Class Credencial
        Implements IUsuario

        ''' <summary>
        ''' Every field is stored as set and nothing here derives one field from another, so a
        ''' credential built from SiglaOrganizacao and Matricula alone has Usuario Nothing.
        ''' </summary>
        Private m_tipoSeguranca As TipoSeguranca
        Private m_usuario As String
        Private m_codUsuario As Integer
        Private m_siglaOrganizacao As String
        Private m_matricula As Long

        ''' <summary>
        ''' Setting the type neither clears nor checks the fields it selects.
        ''' </summary>
        Public Property TipoSeguranca() As TipoSeguranca
            Get
                Return m_tipoSeguranca
            End Get
            Set(ByVal value As TipoSeguranca)
                m_tipoSeguranca = value
            End Set
        End Property

        ''' <summary>
        ''' This is the IUsuario member; callers that see only IUsuario reach no other field.
        ''' </summary>
        Public Property Usuario() As String Implements IUsuario.Usuario
            Get
                Return m_usuario
            End Get
            Set(ByVal value As String)
                m_usuario = value
            End Set
        End Property

        ''' <summary>
        ''' Integer and Long fields read 0 until set, which cannot be told apart here from an
        ''' explicit 0.
        ''' </summary>
        Public Property CodUsuario() As Integer
            Get
                Return m_codUsuario
            End Get
            Set(ByVal value As Integer)
                m_codUsuario = value
            End Set
        End Property

        Public Property SiglaOrganizacao() As String
            Get
                Return m_siglaOrganizacao
            End Get
            Set(ByVal value As String)
                m_siglaOrganizacao = value
            End Set
        End Property

        Public Property Matricula() As Long
            Get
                Return m_matricula
            End Get
            Set(ByVal value As Long)
                m_matricula = value
            End Set
        End Property

        ''' <summary>
        ''' Returns Usuario, so the result is Nothing when only the SoeIbm or SoeWeb fields were
        ''' filled.
        ''' </summary>
        Public Overrides Function ToString() As String Implements IUsuario.ToString
            Return m_usuario
        End Function

    End Class

End Namespace
