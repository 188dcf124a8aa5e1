' Describes, per entity property, how it maps to a database column: the column name, an optional
' related table and column, primary and foreign key flags, a sequence name, the join kind and a
' null-handling flag. PersistBDUtil.BuscaPropriedade reads IdentColuna and IdentColunaRelac from
' it to resolve a result column to a property when the property name itself does not match. Every
' setting is a plain field with a default, so an attribute that sets nothing describes a non-key
' column joined INNER.
Namespace Persist.BD
''' <summary>
''' Restricted to properties, which is where PersistBDUtil looks for it with GetCustomAttributes.
''' </summary>
<AttributeUsage(AttributeTargets.Property)> _
Public Class PersistBDColAttribute
    Inherits PersistProprAttribute

    ''' <summary>
    ''' Compared case-insensitively against result column names; left at the empty default it
    ''' matches only an empty column name.
    ''' </summary>
    Private _identColuna As String = ""
    Private _identTabelaRelac As String = ""
    Private _identColunaRelac As String = ""
    Private _chavePrimaria As Boolean = False
    Private _chaveEstrangeira As Boolean = False
    Private _identSequence As String = ""
    Private _tipoJoin As TipoJoin = TipoJoin.INNER
    Private _trataNull As Boolean = False


    Public Property IdentColuna() As String
        Get
            Return Me._identColuna
        End Get

        Set(ByVal Value As String)
            Me._identColuna = Value
        End Set
    End Property

    Public Property IdentTabelaRelac() As String
        Get
            Return Me._identTabelaRelac
        End Get

        Set(ByVal Value As String)
            Me._identTabelaRelac = Value
        End Set
    End Property

    Public Property IdentColunaRelac() As String
        Get
            Return Me._identColunaRelac
        End Get

        Set(ByVal Value As String)
            Me._identColunaRelac = Value
        End Set
    End Property

    Public Property ChavePrimaria() As Boolean
        Get
            Return Me._chavePrimaria
        End Get

        Set(ByVal Value As Boolean)
            Me._chavePrimaria = Value
        End Set
    End Property

    Public Property ChaveEstrangeira() As Boolean
        Get
            Return Me._chaveEstrangeira
        End Get

        Set(ByVal Value As Boolean)
            Me._chaveEstrangeira = Value
        End Set
    End Property

    Public Property IdentSequence() As String
        Get
            Return Me._identSequence
        End Get

        Set(ByVal Value As String)
            Me._identSequence = Value
        End Set
    End Property

    Public Property TipoJoin() As TipoJoin
        Get
            Return Me._tipoJoin
        End Get
        Set(ByVal value As TipoJoin)
            Me._tipoJoin = value
        End Set
    End Property

    Public Property TrataNull() As Boolean
        Get
            Return Me._trataNull
        End Get
        Set(ByVal value As Boolean)
            Me._trataNull = value
        End Set
    End Property

End Class
End Namespace
