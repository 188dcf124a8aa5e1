' Two flags for persistence, ExigeChavePrimaria and AtzLockOtimista. The parameterless constructor
' sets both to True, and the other constructor takes both from its arguments.
Namespace Persist
    ''' <summary>Configuração da Classes de Persist</summary>
    Public Class PersistConfig
        Private m_exigeChavePrimaria As Boolean
        Private m_atzLockOtimista As Boolean

        Public Property ExigeChavePrimaria() As Boolean
            Get
                Return m_exigeChavePrimaria
            End Get
            Set(ByVal value As Boolean)
                m_exigeChavePrimaria = value
            End Set
        End Property

        Public Property AtzLockOtimista() As Boolean
            Get
                Return m_atzLockOtimista
            End Get
            Set(ByVal value As Boolean)
                m_atzLockOtimista = value
            End Set
        End Property

        Public Sub New()
            m_exigeChavePrimaria = True
            m_atzLockOtimista = True
        End Sub

        ''' <summary>
        ''' The argument order is the reverse of the field order: lockOtimis goes to AtzLockOtimista
        ''' and exigeChP goes to ExigeChavePrimaria. Swapping the arguments silently swaps the
        ''' flags.
        ''' </summary>
        Public Sub New(ByVal lockOtimis As Boolean, ByVal exigeChP As Boolean)
            m_exigeChavePrimaria = exigeChP
            m_atzLockOtimista = lockOtimis
        End Sub
    End Class
End Namespace
