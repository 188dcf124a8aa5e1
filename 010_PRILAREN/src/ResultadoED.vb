''' <summary>
''' Holds one GPNRESULTOPER row. ResultadoBD fills codigo and Descricao but not SeqAtu, a nullable
''' integer that stays Nothing until a caller assigns it. ToString returns the description, so
''' anything that shows the object as text shows that description.
''' </summary>
Public Class ResultadoED
    Private m_codigo As Integer
    Private m_descricao As String

    Private m_seqAtu As Nullable(Of Integer)

    Public Property codigo() As Integer
        Get
            Return m_codigo
        End Get
        Set(ByVal value As Integer)
            m_codigo = value
        End Set
    End Property

    Public Property Descricao() As String
        Get
            Return m_descricao
        End Get
        Set(ByVal value As String)
            m_descricao = value
        End Set
    End Property

    Public Property SeqAtu() As Nullable(Of Integer)
        Get
            Return m_seqAtu
        End Get
        Set(ByVal value As Nullable(Of Integer))
            m_seqAtu = value
        End Set
    End Property


    Public Overrides Function ToString() As String
        Return m_descricao
    End Function
End Class
