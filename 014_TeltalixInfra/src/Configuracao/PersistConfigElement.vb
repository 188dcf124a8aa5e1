' Maps the persist element of prInfraConfig: which PersistImplem to use and two Boolean switches,
' with ctrAtuNoInsert off and atzLockOtimista on when their attributes are left out.
Imports System.Configuration
Imports Teltalix.Infra.Persist

Namespace Configuracao

    Public Class PersistConfigElement
        Inherits ConfigurationElement

        ''' <summary>
        ''' Neither required nor given a DefaultValue, unlike the two flags below.
        ''' </summary>
        <ConfigurationProperty("implementacao")> _
        Public Property Implementacao() As PersistImplem
            Get
                Return CType(Me("implementacao"), PersistImplem)
            End Get
            Set(ByVal value As PersistImplem)
                Me("implementacao") = value
            End Set
        End Property

        <ConfigurationProperty("ctrAtuNoInsert", DefaultValue:=False)> _
        Public Property CtrAtuNoInsert() As Boolean
            Get
                Return CBool(Me("ctrAtuNoInsert"))
            End Get
            Set(ByVal value As Boolean)
                Me("ctrAtuNoInsert") = value
            End Set
        End Property

        ''' <summary>
        ''' Its True default is the opposite of ctrAtuNoInsert, so omitting both attributes gives
        ''' False and True.
        ''' </summary>
        <ConfigurationProperty("atzLockOtimista", DefaultValue:=True)> _
          Public Property AtzLockOtimista() As Boolean
            Get
                Return CBool(Me("atzLockOtimista"))
            End Get
            Set(ByVal value As Boolean)
                Me("atzLockOtimista") = value
            End Set
        End Property
    End Class
End Namespace
