Imports System.Data.OracleClient
Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' Translation of provider errors into PersistBDException, through PersistBD.TrataExcecaoBD.
''' </summary>
Public Class PersistExcecaoTests
    ''' <summary>
    ''' Flags takes in public and non-public, instance and static members. One set therefore finds
    ''' SqlError's internal constructor, SqlErrorCollection's Add and SqlException's static
    ''' CreateException.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static

    ' SqlException has no public constructor: it is built as SqlClient builds it.
    Private Shared Function ErroSql(ByVal numero As Integer, ByVal msg As String) As SqlException
        ' The first SqlError constructor with eight parameters is used, with positional arguments:
        ' the error number goes first, the message fifth, and the rest are fixed values.
        Dim erro As Object = GetType(SqlError).GetConstructors(Flags).First(Function(c) c.GetParameters().Length = 8) _
            .Invoke(New Object() {numero, CByte(1), CByte(16), "srv", msg, "", 1, Nothing})
        ' The collection is built through its parameterless non-public constructor and gets a
        ' single error, so the exception's Number and Message are those of that one error.
        Dim erros As Object = GetType(SqlErrorCollection).GetConstructor(Flags, Nothing, Type.EmptyTypes, Nothing).Invoke(Nothing)
        GetType(SqlErrorCollection).GetMethod("Add", Flags).Invoke(erros, {erro})
        ' CreateException is looked up by its exact (SqlErrorCollection, String) signature so that
        ' no other overload is picked; the string goes in as the server version.
        Return CType(GetType(SqlException).GetMethod("CreateException", Flags, Nothing, {GetType(SqlErrorCollection), GetType(String)}, Nothing).Invoke(Nothing, {erros, "11.0"}), SqlException)
    End Function

    ''' <summary>
    ''' Traduz returns whatever TrataExcecaoBD throws. ThrowsAny accepts derived types, so the
    ''' caller can check either a translated PersistBDException or the provider exception thrown
    ''' back unchanged.
    ''' </summary>
    Private Shared Function Traduz(ByVal tpProvider As TipoBDProvider, ByVal ex As Data.Common.DbException) As Exception
        Dim persist As New PersistBD(Of Cadastro.ClienteED)("Server=srv;Database=bd;User Id=u;Password=p", tpProvider)
        Return Assert.ThrowsAny(Of Exception)(Sub() persist.TrataExcecaoBD(ex))
    End Function

    <Fact>
    Public Sub ErrosDoSqlServerViramPersistBDException()
        ' Error 515 must become CampoNulo, with the column NOME and the fully qualified table
        ' bd.dbo.CLIENTE both taken from the quoted names in the message.
        Dim nulo = CType(Traduz(TipoBDProvider.SqlClient, ErroSql(515, "Cannot insert the value NULL into column 'NOME', table 'bd.dbo.CLIENTE'; column does not allow nulls. INSERT fails.")), PersistBDException)
        Assert.Equal(PersistBDExceptionType.CampoNulo, nulo.TipoErro)
        Assert.Equal({"NOME"}, nulo.NomeCampos)
        Assert.Equal("bd.dbo.CLIENTE", nulo.NomeTabela)

        ' The DELETE and INSERT messages share number 547. The statement word decides the type:
        ' DELETE gives CHEDelete, and the table is the referencing one, PEDIDO, read after
        ' "table".
        Dim che = CType(Traduz(TipoBDProvider.SqlClient, ErroSql(547, "DELETE statement conflicted with COLUMN REFERENCE constraint 'FK_PEDIDO_CLIENTE'. The conflict occurred in database 'bd', table 'PEDIDO', column 'COD_CLIENTE'.")), PersistBDException)
        Assert.Equal(PersistBDExceptionType.CHEDelete, che.TipoErro)
        Assert.Equal("PEDIDO", che.NomeTabela)
        ' The INSERT variant with the same number maps to the plain CHE type.
        Assert.Equal(PersistBDExceptionType.CHE, CType(Traduz(TipoBDProvider.SqlClient, ErroSql(547, "INSERT statement conflicted with COLUMN FOREIGN KEY constraint 'FK_PEDIDO_CLIENTE'. The conflict occurred in database 'bd', table 'CLIENTE', column 'COD_CLIENTE'.")), PersistBDException).TipoErro)

        ' 4060 maps to DBNaoEnc. The message is rewritten in Portuguese, and the database name is
        ' lifted from the quoted login name.
        Dim banco = CType(Traduz(TipoBDProvider.SqlClient, ErroSql(4060, "Cannot open database requested in login 'bd'.")), PersistBDException)
        Assert.Equal(PersistBDExceptionType.DBNaoEnc, banco.TipoErro)
        Assert.Equal("Erro ao tentar abrir o banco 'bd'.", banco.Message)

        ' A login failure, 18456, maps to IdentInvalida.
        Assert.Equal(PersistBDExceptionType.IdentInvalida, CType(Traduz(TipoBDProvider.SqlClient, ErroSql(18456, "Login failed for user 'u'.")), PersistBDException).TipoErro)
        ' A number with no translation comes back as it was.
        Assert.IsType(Of SqlException)(Traduz(TipoBDProvider.SqlClient, ErroSql(8134, "Divide by zero error encountered.")))
    End Sub

    ' SQL Server 2005 and later quote the table in double quotes and begin with "The".
    <Fact>
    Public Sub ExclusaoBarradaPorChaveEstrangeiraNoSqlServer2005()
        ' The table comes in double quotes with its schema, and the expected name keeps the
        ' schema: dbo.PEDIDO.
        Dim che = CType(Traduz(TipoBDProvider.SqlClient, ErroSql(547, "The DELETE statement conflicted with the REFERENCE constraint ""FK_PEDIDO_CLIENTE"". The conflict occurred in database ""bd"", table ""dbo.PEDIDO"", column 'COD_CLIENTE'.")), PersistBDException)
        Assert.Equal(PersistBDExceptionType.CHEDelete, che.TipoErro)
        Assert.Equal("dbo.PEDIDO", che.NomeTabela)
    End Sub

    <Fact>
    Public Sub ErrosDoOracleViramPersistBDException()
        ' OracleException is built through a non-public (Integer, String) constructor, with 1400
        ' as the code and a message quoting schema, table and column.
        Dim ora = CType(GetType(OracleException).GetConstructor(Flags, Nothing, {GetType(Integer), GetType(String)}, Nothing) _
            .Invoke(New Object() {1400, "ORA-01400: cannot insert NULL into (""APP"".""PEDIDO"".""VALOR"")"}), OracleException)
        ' From "APP"."PEDIDO"."VALOR" the translation keeps the middle part as the table and the
        ' last as the column, and drops the schema.
        Dim nulo = CType(Traduz(TipoBDProvider.OracleClient, ora), PersistBDException)
        Assert.Equal(PersistBDExceptionType.CampoNulo, nulo.TipoErro)
        Assert.Equal("PEDIDO", nulo.NomeTabela)
        Assert.Equal({"VALOR"}, nulo.NomeCampos)
    End Sub

End Class
