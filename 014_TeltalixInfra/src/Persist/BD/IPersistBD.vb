' Extends IPersist to database storage of ED types that have a public parameterless constructor.
' One group of members returns an IDbCommand for each operation: insert, update, delete, simple
' query, count, list and stored procedure. Overloads of ConsultaSimples, Conta and Lista then run
' such a prepared command, so a command can be built, adjusted and executed in separate steps.
' MontaWherePesquisa returns WHERE text built from a search ED against a DbCommand. TrataExcecaoBD
' receives database exceptions.
Namespace Persist.BD

    Public Interface IPersistBD(Of T As {New, Infra.ED.BaseED})
        Inherits IPersist(Of T)

        Overloads Function ConsultaSimples(ByVal command As Data.IDbCommand) As T

        Overloads Function Conta(ByVal command As Data.IDbCommand) As Long

        Overloads Function Lista(ByVal command As Data.IDbCommand, Optional ByVal lstConfig As ListaConfig = Nothing) As IList(Of T)

        ''' <summary>
        ''' Says whether the commands target SqlClient or OracleClient.
        ''' </summary>
        Property TipoDbProvider() As TipoBDProvider

        Function GetDatabase() As IDatabase

        Function GetCommandAltera(ByVal ed As T, Optional ByVal persistCfg As PersistConfig = Nothing) As Data.IDbCommand

        Function GetCommandConsultaSimples(ByVal ed As T) As Data.IDbCommand
        Function GetCommandConsultaSimples(ByVal ed As T, ByVal persistCfg As PersistConfig) As Data.IDbCommand
        <Obsolete("Utilize o método GetCommandConsultaSimples(BaseED, PersistConfig) ao invés deste.")> _
        Function GetCommandConsultaSimples(ByVal ed As T, ByVal exigeCHP As Boolean) As Data.IDbCommand

        Function GetCommandConta(ByVal edPesq As Infra.ED.BaseED) As Data.IDbCommand

        Function GetCommandExclui(ByVal ed As T) As Data.IDbCommand
        Function GetCommandExclui(ByVal ed As T, ByVal persistCfg As PersistConfig) As Data.IDbCommand
        <Obsolete("Utilize o método GetCommandExclui(BaseED, PersistConfig) ao invés deste.")> _
        Function GetCommandExclui(ByVal ed As T, ByVal exigeCHP As Boolean) As Data.IDbCommand

        Function GetCommandInclui(ByVal ed As T) As Data.IDbCommand

        Function GetCommandLista(ByVal edPesq As Infra.ED.BaseED, ByVal propLista As IList(Of Reflection.PropertyInfo), ByVal propOrdem As IList(Of PersistOrdem)) As Data.IDbCommand

        Function GetCommandStoredProcedure(ByVal nomeSP As String, ByVal edPesq As Infra.ED.BaseED) As Data.IDbCommand

        Function MontaWherePesquisa(ByVal edPesq As Infra.ED.BaseED, ByVal comm As Data.Common.DbCommand) As String

        Sub TrataExcecaoBD(ByVal ex As Data.Common.DbException)

    End Interface

End Namespace
