' Turns SQL Server and Oracle provider exceptions into PersistBDException values with a category,
' the affected columns and the table. Each GetPersistBDException overload switches on the provider
' error number and pulls quoted names out of the message text with the BuscaNome helpers. For key
' violations it then opens its own connection to list the constraint's columns through schema
' collections or all_ind_columns; these lookups return a list whose first element is the table
' name, which the callers split off into NomeTabela. An unmapped number yields Nothing, and any
' failure while translating is rethrown as ErroInternoTrataExcecao.
Imports System.Data.SqlClient
Imports System.Transactions
Imports System.Data.OracleClient
Imports Microsoft.Practices.EnterpriseLibrary.Data
Namespace Persist.BD
Friend Module PersistBDTrataExcecao

    ''' <summary>
    ''' Returns Object rather than PersistBDException: the result is Nothing for any error number
    ''' without a Case below.
    ''' </summary>
    Friend Function GetPersistBDException(ByVal ExIn As SqlException, ByVal db As IDatabase) As Object
        Dim tipoErro As PersistBDExceptionType

        Dim msg As String = ExIn.Message
        ' An empty msgOut after the Select marks the number as unmapped; every Case sets a
        ' non-empty message.
        Dim msgOut As String = ""
        Dim campos As List(Of String) = Nothing
        Dim nomeTabela As String = ""

        Try
            Select Case ExIn.Number
                Case 2627
                    tipoErro = PersistBDExceptionType.CHPDuplicada
                    ' The constraint name is cut from the text after constraint '...'; the lookup
                    ' returns [table, col1, col2, ...], so element 0 becomes NomeTabela and is
                    ' removed before the columns are joined.
                    campos = BuscaCampoPorConstraintSql(BuscaNomeCampoSql(msg, "constraint"), tipoErro, db)
                    nomeTabela = campos(0)
                    campos.RemoveAt(0)
                    msgOut = "Erro de chave primária duplicada. Coluna: " & Join(campos.ToArray, ", ")

                Case 2601
                    tipoErro = PersistBDExceptionType.CHSDuplicada
                    ' Same flow as 2627, but the name is taken after index '...' instead of
                    ' constraint '...'.
                    campos = BuscaCampoPorConstraintSql(BuscaNomeCampoSql(msg, "index"), tipoErro, db)
                    nomeTabela = campos(0)
                    campos.RemoveAt(0)
                    msgOut = "Erro de chave duplicada. Coluna: " & Join(campos.ToArray, ", ")

                Case 515
                    tipoErro = PersistBDExceptionType.CampoNulo
                    campos = New List(Of String)
                    ' No lookup is needed here: the column and the table are both quoted in the
                    ' message, so campos holds the single column and no table entry is removed.
                    campos.Add(BuscaNomeCampoSql(msg, "column"))
                    nomeTabela = BuscaNomeCampoSql(msg, "table")
                    msgOut = "O campo " & Join(campos.ToArray, ", ") & " não pode receber valor NULO."

                Case 547
                    campos = New List(Of String)
                    campos.Add(BuscaNomeCampoSql(msg, "column"))
                    ' Uses BuscaNomeTabelaSql because the table may be quoted with double quotes
                    ' here, which BuscaNomeCampoSql does not handle.
                    nomeTabela = BuscaNomeTabelaSql(msg)
                    ' Error 547 is split by the message prefix, compared case-sensitively: text
                    ' starting with DELETE or The DELETE gives CHEDelete, anything else gives CHE.
                    If msg.StartsWith("DELETE") OrElse msg.StartsWith("The DELETE") Then
                        tipoErro = PersistBDExceptionType.CHEDelete
                        msgOut = "Erro de chave estrangeira na tabela " & nomeTabela & ". Registro não pode ser excluído. Coluna: " & Join(campos.ToArray, ", ")
                    Else
                        tipoErro = PersistBDExceptionType.CHE
                        msgOut = "Erro de chave estrangeira não encontrada. Coluna: " & Join(campos.ToArray, ", ")
                    End If

                Case 4060
                    tipoErro = PersistBDExceptionType.DBNaoEnc
                    ' CreateConnection only builds a connection object so its configured database
                    ' name can be read; nothing is opened. campos stays Nothing for this and the
                    ' remaining cases.
                    msgOut = "Erro ao tentar abrir o banco '" & CType(db, DatabaseWrapper).GetDatabase.CreateConnection.Database & "'."

                Case 17
                    tipoErro = PersistBDExceptionType.ServNaoEnc
                    msgOut = "Servidor '" & CType(db, DatabaseWrapper).GetDatabase.CreateConnection.DataSource & "' não encontrado."

                Case 18456
                    tipoErro = PersistBDExceptionType.IdentInvalida
                    msgOut = "Erro de login. Usuário ou senha inválido."

                ' -1 is reported the same way as 17, naming the configured data source.
                Case -1
                    tipoErro = PersistBDExceptionType.ServNaoEnc
                    msgOut = "Servidor '" & CType(db, DatabaseWrapper).GetDatabase.CreateConnection.DataSource & "' não encontrado."

            End Select

            If Not msgOut.Equals("") Then
                Return New PersistBDException(msgOut, ExIn, tipoErro, campos, nomeTabela)
            Else
                Return Nothing
            End If

        Catch ex As Exception
            ' A parse or lookup failure above, such as a marker missing from the message or a
            ' schema query returning no rows, replaces the provider error with
            ' ErroInternoTrataExcecao, which keeps ExIn as InnerException.
            Throw MontaExceptionTrataExcecao(ex, ExIn)
        End Try

    End Function

    Friend Function GetPersistBDException(ByVal ExIn As OracleException, ByVal db As IDatabase) As Object
        Dim tipoErro As PersistBDExceptionType

        Dim msg As String = ExIn.Message
        Dim msgOut As String = ""
        Dim campos As List(Of String) = Nothing
        Dim nomeTabela As String = ""

        Try
            Select Case ExIn.Code
                Case 1
                    ' Code 1 covers both primary and unique keys here, so the constraint is
                    ' checked against the PrimaryKeys schema to pick CHPDuplicada or CHSDuplicada;
                    ' the message text is the same for both.
                    If VerificaConstraintCHPOracle(BuscaNomeCampoOracle(msg, "constraint"), db) Then
                        tipoErro = PersistBDExceptionType.CHPDuplicada
                    Else
                        tipoErro = PersistBDExceptionType.CHSDuplicada
                    End If
                    ' The name inside constraint (...) has the form OWNER.NAME, which the lookup
                    ' splits into owner and index name.
                    campos = BuscaCampoPorConstraintOracle(BuscaNomeCampoOracle(msg, "constraint"), tipoErro, db)
                    nomeTabela = campos(0)
                    campos.RemoveAt(0)
                    msgOut = "Erro de chave duplicada. Coluna: " + Join(campos.ToArray, ", ")

                Case 1400
                    tipoErro = PersistBDExceptionType.CampoNulo
                    ' Cuts the text inside into (...): for a message ending into
                    ' ("APP"."CLIENTE"."NOME") this gives "APP"."CLIENTE"."NOME", which after
                    ' removing the quotes splits into APP, CLIENTE and NOME, so index 1 is the
                    ' table and index 2 the column.
                    msg = BuscaNomeCampoOracle(msg, "into")
                    msg = msg.Replace("""", "")
                    nomeTabela = msg.Split(".")(1)
                    campos = New List(Of String)
                    campos.Add(msg.Split(".")(2))
                    msgOut = "O campo " & Join(campos.ToArray, ", ") & " não pode receber valor NULO."

                Case 2291
                    tipoErro = PersistBDExceptionType.CHE
                    campos = BuscaCampoPorConstraintOracle(BuscaNomeCampoOracle(msg, "constraint"), tipoErro, db)
                    nomeTabela = campos(0)
                    campos.RemoveAt(0)
                    msgOut = "Erro de chave estrangeira não encontrada. Coluna: " + Join(campos.ToArray, ", ")

                Case 1407
                    tipoErro = PersistBDExceptionType.CampoNulo
                    msg = BuscaNomeCampoOracle(msg, "into")
                    msg = msg.Replace("""", "")
                    nomeTabela = msg.Split(".")(1)
                    campos = New List(Of String)
                    campos.Add(msg.Split(".")(2))
                    msgOut = "O campo " & Join(campos.ToArray, ", ") & " não pode receber valor NULO."

                Case 2292
                    tipoErro = PersistBDExceptionType.CHEDelete
                    ' Unlike SQL Server, where the delete case is told apart by message prefix,
                    ' here it has its own code, and its columns come from the ForeignKeyColumns
                    ' schema.
                    campos = BuscaCampoPorConstraintOracle(BuscaNomeCampoOracle(msg, "constraint"), tipoErro, db)
                    nomeTabela = campos(0)
                    campos.RemoveAt(0)
                    msgOut = "Erro de chave estrangeira na tabela " & nomeTabela & ". Registro não pode ser excluído. Coluna: " + Join(campos.ToArray, ", ")

                Case 12154
                    tipoErro = PersistBDExceptionType.ServNaoEnc
                    msgOut = "Servidor '" & CType(db, DatabaseWrapper).GetDatabase.CreateConnection.DataSource & "' não encontrado."

                Case 1017
                    tipoErro = PersistBDExceptionType.IdentInvalida
                    msgOut = "Erro de login. Usuário ou senha inválido."
            End Select

            If Not msgOut.Equals("") Then
                Return New PersistBDException(msgOut, ExIn, tipoErro, campos, nomeTabela)
            Else
                Return Nothing
            End If

        Catch ex As Exception
            Throw MontaExceptionTrataExcecao(ex, ExIn)
        End Try

    End Function

    ''' <summary>
    ''' Tells whether an Oracle constraint named OWNER.NAME is a primary key: the owner goes to
    ''' restriction slot 0 and the name to slot 2 of the PrimaryKeys query, slot 1 stays Nothing so
    ''' no table filter applies, and one or more rows means True.
    ''' </summary>
    Private Function VerificaConstraintCHPOracle(ByVal sNomeConstraint As String, ByVal db As IDatabase) As Boolean
        Dim bancoDados As Database = CType(db, DatabaseWrapper).GetDatabase
        Dim conn As New OracleConnection
        Dim Criteria As String() = New String(2) {}

        ' A provider-specific OracleConnection is built from the Enterprise Library database's
        ' connection string because GetSchema is called on that connection.
        conn.ConnectionString = bancoDados.CreateConnection.ConnectionString

        ' Passes TransactionScopeOption.Suppress to the scope helper, so the schema query does not
        ' join an ambient transaction such as the one whose statement just failed; the scope is
        ' given 60 seconds.
        Using transaction As TransactionScope = Util.Transacao.CreateTransactionScope(TransactionScopeOption.Suppress, System.Transactions.IsolationLevel.ReadCommitted, TimeSpan.FromSeconds(60))
            conn.Open()
            Try
            Criteria(0) = sNomeConstraint.Split(".")(0)
            Criteria(2) = sNomeConstraint.Split(".")(1)

            Dim dt As DataTable = conn.GetSchema("PrimaryKeys", Criteria)
            VerificaConstraintCHPOracle = (dt.Rows.Count >= 1)
            dt.Dispose()
            Finally
                conn.Close()
            End Try

            transaction.Complete()
        End Using
    End Function

    ''' <summary>
    ''' Returns the text between sCampo plus space-quote and the next single quote. For sCampo
    ''' constraint and the message x constraint 'PK_A', IndexOf gives 2, the start moves by 10 + 2
    ''' to 14, the closing quote is at 18, and the result is PK_A.
    ''' </summary>
    Private Function BuscaNomeCampoSql(ByVal sMessage As String, ByVal sCampo As String) As String
        Dim iIniciaNomeCampo As Integer = sMessage.IndexOf(sCampo & " '")
        iIniciaNomeCampo = iIniciaNomeCampo + sCampo.Length + 2
        Dim iTerminaNomeCampo As Integer = sMessage.IndexOf("'", iIniciaNomeCampo)
        Return sMessage.Substring(iIniciaNomeCampo, iTerminaNomeCampo - iIniciaNomeCampo)
    End Function

    ''' <summary>
    ''' Returns the table name whether the message quotes it with single or double quotes.
    ''' </summary>
    Private Function BuscaNomeTabelaSql(ByVal sMessage As String) As String
        If sMessage.IndexOf("table """) < 0 Then Return BuscaNomeCampoSql(sMessage, "table")
        ' 7 is the length of table plus a space and a double quote, so the start lands on the
        ' first character of the name.
        Dim iIniciaNomeCampo As Integer = sMessage.IndexOf("table """) + 7
        Dim iTerminaNomeCampo As Integer = sMessage.IndexOf("""", iIniciaNomeCampo)
        Return sMessage.Substring(iIniciaNomeCampo, iTerminaNomeCampo - iIniciaNomeCampo)
    End Function

    ''' <summary>
    ''' Same slicing with parentheses as delimiters: for unique constraint (APP.PK_CLI) violated and
    ''' sCampo constraint, the result is APP.PK_CLI.
    ''' </summary>
    Private Function BuscaNomeCampoOracle(ByVal sMessage As String, ByVal sCampo As String) As String
        Dim iIniciaNomeCampo As Integer = sMessage.IndexOf(sCampo & " (")
        iIniciaNomeCampo = iIniciaNomeCampo + sCampo.Length + 2
        Dim iTerminaNomeCampo As Integer = sMessage.IndexOf(")", iIniciaNomeCampo)
        Return sMessage.Substring(iIniciaNomeCampo, iTerminaNomeCampo - iIniciaNomeCampo)
    End Function

    ''' <summary>
    ''' Lists [table, columns...] for a SQL Server index or key constraint by querying the
    ''' IndexColumns schema of the current catalog, with the constraint name in restriction slot 3;
    ''' other error types return an empty list.
    ''' </summary>
    Private Function BuscaCampoPorConstraintSql(ByVal sNomeConstraint As String, ByVal tpErro As PersistBDExceptionType, ByVal db As IDatabase) As List(Of String)
        Dim campoRetorno As New List(Of String)

        Dim bancoDados As Database = CType(db, DatabaseWrapper).GetDatabase
        Dim conn As New SqlConnection
        Dim dt As DataTable
        Dim row As DataRow
        Dim Criteria As String() = New String(3) {}

        conn.ConnectionString = bancoDados.CreateConnection.ConnectionString

        Using transaction As TransactionScope = Util.Transacao.CreateTransactionScope(TransactionScopeOption.Suppress, System.Transactions.IsolationLevel.ReadCommitted, TimeSpan.FromSeconds(60))
            conn.Open()
            Try

            Select Case tpErro
                Case Is = PersistBDExceptionType.CHPDuplicada, _
                        PersistBDExceptionType.CHSDuplicada

                    Criteria(0) = conn.Database
                    Criteria(3) = sNomeConstraint

                    dt = conn.GetSchema("IndexColumns", Criteria)
                    ' The table name is taken once from the first row, then every row contributes
                    ' its column; an empty result makes Rows(0) throw, which surfaces through the
                    ' caller's Catch.
                    campoRetorno.Add(dt.Rows(0)("table_name").ToString)
                    For Each row In dt.Rows
                        campoRetorno.Add(row("column_name").ToString)
                    Next
                    dt.Dispose()

            End Select
            Finally
                conn.Close()
            End Try

            transaction.Complete()
        End Using
        Return campoRetorno
    End Function

    ''' <summary>
    ''' Builds the same [table, columns...] list for Oracle: index columns come from all_ind_columns
    ''' by owner and index name, foreign key columns from the ForeignKeyColumns schema.
    ''' </summary>
    Private Function BuscaCampoPorConstraintOracle(ByVal sNomeConstraint As String, ByVal tpErro As PersistBDExceptionType, ByVal db As IDatabase) As List(Of String)
        Dim campoRetorno As New List(Of String)

        Dim bancoDados As Database = CType(db, DatabaseWrapper).GetDatabase
        Dim conn As New OracleConnection
        Dim Criteria As String() = New String(2) {}
        Dim dt As DataTable = Nothing
        Dim row As DataRow
        Dim dr As IDataReader
        Dim cmd As IDbCommand
        Dim i As Integer
        Dim sb As System.Text.StringBuilder

        conn.ConnectionString = bancoDados.CreateConnection.ConnectionString

        Using transaction As TransactionScope = Util.Transacao.CreateTransactionScope(TransactionScopeOption.Suppress, System.Transactions.IsolationLevel.ReadCommitted, TimeSpan.FromSeconds(60))
            conn.Open()
            Try

            Select Case tpErro
                Case Is = PersistBDExceptionType.CHPDuplicada, _
                        PersistBDExceptionType.CHSDuplicada

                    Criteria(0) = sNomeConstraint.Split(".")(0)
                    Criteria(1) = sNomeConstraint.Split(".")(1)

                    ' The command text passed here is replaced below; the owner and index name are
                    ' bound as parameters rather than concatenated into the SQL.
                    cmd = db.GetSqlStringCommand(".")
                    sb = New System.Text.StringBuilder
                    sb.Append("SELECT * FROM all_ind_columns WHERE")
                    sb.Append(" index_owner = :index_owner")
                    sb.Append(" and index_name = :index_name")

                    cmd.CommandText = sb.ToString

                    Dim paramOwner As IDbDataParameter = cmd.CreateParameter
                    paramOwner.ParameterName = "index_owner"
                    paramOwner.Value = Criteria(0)
                    cmd.Parameters.Add(paramOwner)

                    Dim paramIndex As IDbDataParameter = cmd.CreateParameter
                    paramIndex.ParameterName = "index_name"
                    paramIndex.Value = Criteria(1)
                    cmd.Parameters.Add(paramIndex)

                    dr = Nothing

                    dr = db.ExecuteReader(cmd)
                    Try
                    While dr.Read
                        For i = 0 To dr.FieldCount - 1
                            ' The Count = 0 test adds TABLE_NAME only from the first row, so later
                            ' rows add just their COLUMN_NAME and the table stays in element 0.
                            If dr.GetName(i).ToUpper = "TABLE_NAME" AndAlso campoRetorno.Count = 0 Then campoRetorno.Add(dr.GetValue(i).ToString)
                            If dr.GetName(i).ToUpper = "COLUMN_NAME" Then campoRetorno.Add(dr.GetValue(i).ToString)
                        Next
                    End While
                    Finally
                        dr.Close()
                    End Try


                Case Is = PersistBDExceptionType.CHE, _
                    PersistBDExceptionType.CHEDelete

                    Criteria(0) = sNomeConstraint.Split(".")(0)
                    Criteria(2) = sNomeConstraint.Split(".")(1)

                    ' Only this branch sets dt, so the shared block below runs for foreign keys
                    ' and is skipped for index lookups, which already filled campoRetorno from the
                    ' reader.
                    dt = conn.GetSchema("ForeignKeyColumns", Criteria)

            End Select

            If Not IsNothing(dt) Then
                campoRetorno.Add(dt.Rows(0)("TABLE_NAME").ToString)
                For Each row In dt.Rows
                    campoRetorno.Add(row("COLUMN_NAME").ToString)
                Next
                dt.Dispose()
            End If

            Finally
                conn.Close()
            End Try
            transaction.Complete()
        End Using
        Return campoRetorno
    End Function

    ''' <summary>
    ''' Puts the original provider exception in InnerException and the text of the failure met while
    ''' translating in Data under the key Exception, so neither is lost.
    ''' </summary>
    Private Function MontaExceptionTrataExcecao(ByVal e As Exception, ByVal exIn As Data.Common.DbException) As PersistBDException
        Dim ex As New PersistBDException("Erro interno na PersistBD ao tentar montar uma PersistBDException." & _
                                         " A exception original retornada pelo banco está na propriedade 'InnerException' e" & _
                                         " as informações da exception interna gerada estão na propriedade 'Data'.", _
                                         exIn, PersistBDExceptionType.ErroInternoTrataExcecao)
        ex.Data.Add("Exception", e.ToString)
        Return ex
    End Function

End Module
End Namespace
