' Database client providers that the persistence layer can target, numbered from zero.
Namespace Persist.BD

    Public Enum TipoBDProvider
        SqlClient = 0
        OracleClient = 1
    End Enum

End Namespace
