' Carries a database error translated into a category: the message, the error type and, when
' known, the affected column names and table name, with the provider exception kept as
' InnerException. PersistBDTrataExcecao builds it from SQL Server and Oracle errors, and
' PersistBDUtil builds it from mapping failures.
Namespace Persist.BD
Public Class PersistBDException
    Inherits ApplicationException

    ''' <summary>
    ''' Used when a provider exception is at hand, so the original error stays reachable through
    ''' InnerException; omitted optional arguments leave NomeCampos as Nothing and NomeTabela empty.
    ''' </summary>
    Public Sub New(ByVal sMensagem As String, ByVal innerException As System.Exception, ByVal tpErro As PersistBDExceptionType, Optional ByVal lNomeCampos As List(Of String) = Nothing, Optional ByVal sNomeTabela As String = "")
        MyBase.New(sMensagem, innerException)
        m_tipoErro = tpErro
        m_nomeCampos = lNomeCampos
        m_nomeTabela = sNomeTabela
    End Sub

    Public Sub New(ByVal sMensagem As String, ByVal tpErro As PersistBDExceptionType, Optional ByVal lNomeCampos As List(Of String) = Nothing, Optional ByVal sNomeTabela As String = "")
        MyBase.New(sMensagem)
        m_tipoErro = tpErro
        m_nomeCampos = lNomeCampos
        m_nomeTabela = sNomeTabela
    End Sub

    Private m_tipoErro As PersistBDExceptionType
    Public Property TipoErro() As PersistBDExceptionType
        Get
            Return Me.m_tipoErro
        End Get
        Set(ByVal value As PersistBDExceptionType)
            Me.m_tipoErro = value
        End Set
    End Property

    ''' <summary>
    ''' For key violations this holds only column names; the table name that the constraint lookups
    ''' return first is moved to NomeTabela before construction.
    ''' </summary>
    Private m_nomeCampos As List(Of String)
    Public Property NomeCampos() As List(Of String)
        Get
            Return Me.m_nomeCampos
        End Get
        Set(ByVal value As List(Of String))
            Me.m_nomeCampos = value
        End Set
    End Property

    Private m_nomeTabela As String
    Public Property NomeTabela() As String
        Get
            Return Me.m_nomeTabela
        End Get
        Set(ByVal value As String)
            Me.m_nomeTabela = value
        End Set
    End Property

    Private m_exceptionInterna As System.Exception
    Public Property ExceptionInterna() As System.Exception
        Get
            Return Me.m_exceptionInterna
        End Get
        Set(ByVal value As System.Exception)
            Me.m_exceptionInterna = value
        End Set
    End Property

End Class
End Namespace
