Namespace Persist.BD

    ''' <summary>
    ''' Acesso ao banco de dados usado pela PersistBD; implementado por DatabaseWrapper.
    ''' </summary>
    Public Interface IDatabase

        ''' <summary>
        ''' Turns a bare name into this database's parameter name; the second overload takes a flag,
        ''' stProc, that callers set for stored procedure commands.
        ''' </summary>
        Function BuildParameterName(ByVal name As String) As String
        Function BuildParameterName(ByVal name As String, ByVal stProc As Boolean) As String

        ''' <summary>
        ''' Four overloads add an input parameter: from a bare value, from a type with no value yet,
        ''' from both, or bound to a DataRow column and row version so a data adapter fills it row
        ''' by row.
        ''' </summary>
        Sub AddInParameter(ByVal command As Data.Common.DbCommand, ByVal name As String, ByVal value As Object)
        Sub AddInParameter(ByVal command As Data.Common.DbCommand, ByVal name As String, ByVal dbType As Data.DbType)
        Sub AddInParameter(ByVal command As Data.Common.DbCommand, ByVal name As String, ByVal dbType As Data.DbType, ByVal value As Object)
        Sub AddInParameter(ByVal command As Data.Common.DbCommand, ByVal name As String, ByVal dbType As Data.DbType, ByVal sourceColumn As String, ByVal sourceVersion As Data.DataRowVersion)
        ''' <summary>
        ''' An output parameter needs a size so the provider can hold variable-length results such
        ''' as strings.
        ''' </summary>
        Sub AddOutParameter(ByVal command As Data.Common.DbCommand, ByVal name As String, ByVal dbType As Data.DbType, ByVal size As Integer)
        ''' <summary>
        ''' These are the full forms that set every parameter attribute, for directions and types
        ''' the shorter overloads do not cover.
        ''' </summary>
        Sub AddParameter(ByVal command As Data.Common.DbCommand, ByVal name As String, ByVal dbType As Data.DbType, ByVal size As Integer, ByVal direction As Data.ParameterDirection, ByVal nullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As Data.DataRowVersion, ByVal value As Object)
        Sub AddParameter(ByVal command As Data.Common.DbCommand, ByVal name As String, ByVal dbType As Data.DbType, ByVal direction As Data.ParameterDirection, ByVal sourceColumn As String, ByVal sourceVersion As Data.DataRowVersion, ByVal value As Object)

        ''' <summary>
        ''' By ADO.NET convention, ExecuteNonQuery returns the affected row count and ExecuteScalar
        ''' the first column of the first row.
        ''' </summary>
        Function ExecuteNonQuery(ByVal command As Data.Common.DbCommand) As Integer
        Function ExecuteReader(ByVal command As Data.Common.DbCommand) As Data.IDataReader
        Function ExecuteScalar(ByVal command As Data.Common.DbCommand) As Object

        Function GetSqlStringCommand(ByVal query As String) As Data.Common.DbCommand
        Function GetStoredProcCommand(ByVal storedProcedureName As String) As Data.Common.DbCommand

        ''' <summary>
        ''' Picks the DbType for a value, for callers that hold only the value.
        ''' </summary>
        Function GetDbType(ByVal value As Object) As Data.DbType

        ''' <summary>
        ''' Nome do tipo do Database subjacente; a PersistBD distingue SQL Server e Oracle por ele.
        ''' </summary>
        Function ToString() As String

    End Interface

End Namespace
