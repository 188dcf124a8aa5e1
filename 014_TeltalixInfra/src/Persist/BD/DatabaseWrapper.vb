Imports System.Data.Common
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports System.Data.OracleClient
Imports Microsoft.Practices.EnterpriseLibrary.Data.Oracle
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.Data.Sql

Imports System.Xml
Imports System.Xml.XPath

Namespace Persist.BD
    ''' <summary>
    ''' Classe wrapper para o DataBase do Microsoft Enterprise Library.
    ''' </summary>
    ''' <remarks>
    ''' Fornece os métodos necessários para a aplicação utilizar o componente 
    ''' de forma transparente.
    ''' </remarks>
    Public Class DatabaseWrapper
        Implements IDatabase

        ''' <summary>
        ''' This field is set only by the constructors, and every member delegates to it.
        ''' </summary>
        Private db As Database

        ''' <summary>
        ''' Cria uma instância de DatabaseWrapper com a ConnectionString Default.
        ''' </summary>
        Public Sub New()
            Try

                ' This uses the default database named in the Data Access Application Block
                ' configuration.
                db = DatabaseFactory.CreateDatabase()

            Catch ex As Exception
                ' The original exception is kept as the inner exception, so the configuration or
                ' connection error is not lost.
                Throw New ApplicationException("Não foi possível instanciar o objeto de acesso ao banco de dados. Verifique se as configurações relativas ao Data Application Block estão incluídas no " & _
                                               "arquivo de configuração da aplicação e se as informações da string de conexão estão corretas.", ex)
            End Try

        End Sub

        ''' <summary>
        ''' Cria uma instância de DatabaseWrapper com a ConnectionString informada.
        ''' </summary>
        ''' <param name="identConexao">Nome da ConnectionString que consta no arquivo de configuração da aplicação.</param>
        Public Sub New(ByVal identConexao As String)
            Try

                db = DatabaseFactory.CreateDatabase(identConexao)

            Catch ex As Exception
                ' The connection name is included in the message so the failing configuration
                ' entry can be identified.
                Throw New ApplicationException("Não foi possível instanciar o objeto de acesso ao banco de dados (" & identConexao & "). Verifique se as configurações relativas ao Data Application Block estão incluídas no " & _
                                               "arquivo de configuração da aplicação e se as informações da string de conexão estão corretas.", ex)
            End Try
        End Sub

        ''' <summary>
        ''' Cria uma instância de DatabaseWrapper com a Connection String passada.
        ''' </summary>
        ''' <param name="stringConexao">Connection String</param>
        ''' <param name="tpProvider">Tipo do Provider</param>
        Public Sub New(ByVal stringConexao As String, ByVal tpProvider As TipoBDProvider)
            Try
                ' Only SqlClient and OracleClient are handled. Any other TipoBDProvider value
                ' leaves db as Nothing without raising an error, and the first call that uses it
                ' then fails.
                Select Case tpProvider
                    Case TipoBDProvider.SqlClient
                        db = New SqlDatabase(stringConexao)
                    Case TipoBDProvider.OracleClient
                        db = New OracleDatabase(stringConexao)
                End Select
            Catch ex As Exception
                Throw New ApplicationException("Não foi possível instanciar o objeto de acesso ao banco de dados. Verifique se as configurações relativas ao Data Application Block estão incluídas no " & _
                                               "arquivo de configuração da aplicação e se as informações da string de conexão estão corretas.", ex)
            End Try
        End Sub

#Region " Membros de IDatabase "

        ''' <summary>
        ''' Cria um nome de parâmetro válido para uso com o fornecedor de serviço de dados correspondente.
        ''' </summary>
        ''' <param name="name">Nome original</param>
        ''' <returns>Nome do Parâmetro</returns>
        Public Function BuildParameterName(ByVal name As String) As String Implements IDatabase.BuildParameterName
            ' This overload assumes SQL text, not a stored procedure, so Oracle names always get
            ' the ":" prefix here.
            Return Me.BuildParameterName(name, False)
        End Function
        Public Function BuildParameterName(ByVal name As String, ByVal stProc As Boolean) As String Implements IDatabase.BuildParameterName
            ' Oracle is detected from the type name of the wrapped Database object, since ToString
            ' here returns db.ToString. Renaming or subclassing the Oracle database type so its
            ' name no longer ends in "OracleDatabase" sends Oracle through the provider's own
            ' naming rule instead.
            If Me.ToString.EndsWith("OracleDatabase") Then
                ' For Oracle, stored procedure parameters keep the bare name, while parameters in
                ' SQL text get the ":" bind prefix. For example, "ID" becomes "ID" for a procedure
                ' and ":ID" for a query.
                If stProc Then
                    Return name
                Else
                    Return ":" & name
                End If
            End If
            ' Any other provider uses its own naming rule.
            Return db.BuildParameterName(name)
        End Function

        ''' <summary>
        ''' Adiciona um parâmetro de entrada ao DbCommand especificado.
        ''' </summary>
        ''' <param name="command">O DbCommand ao qual o parâmetro de entrada é adicionado.</param>
        ''' <param name="name">Nome do parâmetro.</param>
        ''' <param name="value">O valor do parâmetro.</param>
        Public Sub AddInParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal value As Object) Implements IDatabase.AddInParameter
            ' The DbType is inferred from the runtime type of value through GetDbType, so value
            ' must not be Nothing. To pass a null, use an overload that takes an explicit DbType.
            db.AddInParameter(command, name, GetDbType(value), value)
        End Sub

        ''' <summary>
        ''' Adiciona um parâmetro de entrada ao DbCommand especificado.
        ''' </summary>
        ''' <param name="command">O DbCommand ao qual o parâmetro de entrada é adicionado.</param>
        ''' <param name="name">Nome do parâmetro.</param>
        ''' <param name="dbType">Um dos valores do DbType; especifica o tipo do parâmetro.</param>
        Public Sub AddInParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal dbType As System.Data.DbType) Implements IDatabase.AddInParameter
            db.AddInParameter(command, name, dbType)
        End Sub

        ''' <summary>
        ''' Adiciona um parâmetro de entrada ao DbCommand especificado.
        ''' </summary>
        ''' <param name="command">O DbCommand ao qual o parâmetro de entrada é adicionado.</param>
        ''' <param name="name">Nome do parâmetro.</param>
        ''' <param name="dbType">Um dos valores do DbType; especifica o tipo do parâmetro.</param>
        ''' <param name="value">O valor do parâmetro.</param>
        Public Sub AddInParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal dbType As System.Data.DbType, ByVal value As Object) Implements IDatabase.AddInParameter
            db.AddInParameter(command, name, dbType, value)
        End Sub

        ''' <summary>
        ''' Adiciona um parâmetro de entrada ao DbCommand especificado.
        ''' </summary>
        ''' <param name="command">O DbCommand ao qual o parâmetro de entrada é adicionado.</param>
        ''' <param name="name">Nome do parâmetro.</param>
        ''' <param name="dbType">Um dos valores do DbType; especifica o tipo do parâmetro.</param>
        ''' <param name="sourceColumn">O nome de origem que o parâmetro está mapeando.</param>
        ''' <param name="sourceVersion">Um dos valores do DataRowVersion.</param>
        Public Sub AddInParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal dbType As System.Data.DbType, ByVal sourceColumn As String, ByVal sourceVersion As System.Data.DataRowVersion) Implements IDatabase.AddInParameter
            db.AddInParameter(command, name, dbType, sourceColumn, sourceVersion)
        End Sub

        ''' <summary>
        ''' Adiciona um parâmetro de saída ao objeto DbCommand.
        ''' </summary>
        ''' <param name="command">O DbCommand ao qual o parâmetro de saída é adicionado.</param>
        ''' <param name="name">Nome do parâmetro.</param>
        ''' <param name="dbType">Um dos valores do DbType; especifica o tipo do parâmetro.</param>
        ''' <param name="size">O tamanho máximo do parâmetro.</param>
        Public Sub AddOutParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal dbType As System.Data.DbType, ByVal size As Integer) Implements IDatabase.AddOutParameter
            db.AddOutParameter(command, name, dbType, size)
        End Sub

        ''' <summary>
        ''' Adiciona um parâmetro de entrada, saída ou valor de retorno ao DbCommand especificado.
        ''' </summary>
        ''' <param name="command">O DbCommand ao qual o parâmetro de saída é adicionado.</param>
        ''' <param name="name">Nome do parâmetro.</param>
        ''' <param name="dbType">Um dos valores do DbType; especifica o tipo do parâmetro.</param>
        ''' <param name="size">O tamanho máximo do parâmetro.</param>
        ''' <param name="direction">Um dos valores do ParameterDirection.</param>
        ''' <param name="nullable">Aceita valores nulos</param>
        ''' <param name="precision">O número máximo de dígitos a utilizar para o Value da propriedade.</param>
        ''' <param name="scale">O número máximo de dígitos decimais compensado.</param>
        ''' <param name="sourceColumn">O nome de origem que o parâmetro está mapeando.</param>
        ''' <param name="sourceVersion">Um dos valores do DataRowVersion.</param>
        ''' <param name="value">Um Object que é o valor do parâmetro.</param>
        Public Sub AddParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal dbType As System.Data.DbType, ByVal size As Integer, ByVal direction As System.Data.ParameterDirection, ByVal nullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As System.Data.DataRowVersion, ByVal value As Object) Implements IDatabase.AddParameter
            db.AddParameter(command, name, dbType, size, direction, nullable, precision, scale, sourceColumn, sourceVersion, value)
        End Sub

        ''' <summary>
        ''' Adiciona um parâmetro de entrada, saída ou valor de retorno ao DbCommand especificado.
        ''' </summary>
        ''' <param name="command">O DbCommand ao qual o parâmetro de saída é adicionado.</param>
        ''' <param name="name">Nome do parâmetro.</param>
        ''' <param name="dbType">Um dos valores do DbType; especifica o tipo do parâmetro.</param>
        ''' <param name="direction">Um dos valores do ParameterDirection.</param>
        ''' <param name="sourceColumn">O nome de origem que o parâmetro está mapeando.</param>
        ''' <param name="sourceVersion">Um dos valores do DataRowVersion.</param>
        ''' <param name="value">Um Object que é o valor do parâmetro.</param>
        Public Sub AddParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal dbType As System.Data.DbType, ByVal direction As System.Data.ParameterDirection, ByVal sourceColumn As String, ByVal sourceVersion As System.Data.DataRowVersion, ByVal value As Object) Implements IDatabase.AddParameter
            db.AddParameter(command, name, dbType, direction, sourceColumn, sourceVersion, value)
        End Sub

        ''' <summary>
        ''' Executa um objeto DbCommand e retorna o número de linhas afetadas.
        ''' </summary>
        ''' <param name="command">O DbCommand a ser executado.</param>
        ''' <returns>Um int que especifica o número de linhas afetadas pela execução do comando.</returns>
        Public Function ExecuteNonQuery(ByVal command As System.Data.Common.DbCommand) As Integer Implements IDatabase.ExecuteNonQuery
            ' The trace is written before execution, so a command that fails still appears in the
            ' trace.
            Try
                GravaTrace(command)
                Return db.ExecuteNonQuery(command)
            Catch ex As SqlException
                Dim ex2 As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, Me)
                If Not IsNothing(ex2) Then
                    Throw ex2
                Else
                    Throw ' mantém a pilha de erros  
                End If
            Catch ex As OracleException
                Dim ex2 As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, Me)
                If Not IsNothing(ex2) Then
                    Throw ex2
                Else
                    Throw ' mantém a pilha de erros  
                End If
            Catch ex As Exception
                Throw
            End Try
            
        End Function

        ''' <summary>
        ''' Executa a consulta passando por meio de um objeto DbCommand e retorna um DbDataReader.
        ''' </summary>
        ''' <param name="command">O DbCommand a ser executado.</param>
        ''' <returns>Um DbDataReader para o objeto DbCommand especificado.</returns>
        Public Function ExecuteReader(ByVal command As System.Data.Common.DbCommand) As System.Data.IDataReader Implements IDatabase.ExecuteReader
            ' Error handling here follows the same rules as ExecuteNonQuery.
            Try
                GravaTrace(command)
                ' The reader is returned open, and the caller must close it.
                Return db.ExecuteReader(command)
            Catch ex As SqlException
                Dim ex2 As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, Me)
                If Not IsNothing(ex2) Then
                    Throw ex2
                Else
                    Throw ' mantém a pilha de erros  
                End If
            Catch ex As OracleException
                Dim ex2 As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, Me)
                If Not IsNothing(ex2) Then
                    Throw ex2
                Else
                    Throw ' mantém a pilha de erros  
                End If
            Catch ex As Exception
                Throw
            End Try
            
        End Function

        ''' <summary>
        ''' Executa a consulta passando por meio de um objeto DbCommand e retorna um objeto de resposta Value.
        ''' </summary>
        ''' <param name="command">O DbCommand a ser executado.</param>
        ''' <returns>Um objeto contendo o valor único da primeira coluna da primeira linha do conjunto de resultados.</returns>
        Public Function ExecuteScalar(ByVal command As System.Data.Common.DbCommand) As Object Implements IDatabase.ExecuteScalar
            ' Error handling here follows the same rules as ExecuteNonQuery.
            Try
                GravaTrace(command)
                Return db.ExecuteScalar(command)
            Catch ex As SqlException
                Dim ex2 As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, Me)
                If Not IsNothing(ex2) Then
                    Throw ex2
                Else
                    Throw ' mantém a pilha de erros  
                End If
            Catch ex As OracleException
                Dim ex2 As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, Me)
                If Not IsNothing(ex2) Then
                    Throw ex2
                Else
                    Throw ' mantém a pilha de erros  
                End If
            Catch ex As Exception
                Throw
            End Try
        End Function

        ''' <summary>
        ''' Obtém uma instrução SQL definida pelo usuário que pode ser executada em um banco de dados.
        ''' </summary>
        ''' <param name="query">A instrução de texto para executar em relação ao banco de dados.</param>
        ''' <returns>Um objeto do tipo DbCommand possuindo a instrução SQL de consulta.</returns>
        Public Function GetSqlStringCommand(ByVal query As String) As System.Data.Common.DbCommand Implements IDatabase.GetSqlStringCommand
            Return db.GetSqlStringCommand(query)
        End Function

        ''' <summary>
        ''' Obtém informações que são usadas para executar um procedimento armazenado em um banco de dados.
        ''' </summary>
        ''' <param name="storedProcedureName">O nome de um procedimento armazenado.</param>
        ''' <returns>Um objeto DbCommand.</returns>
        Public Function GetStoredProcCommand(ByVal storedProcedureName As String) As System.Data.Common.DbCommand Implements IDatabase.GetStoredProcCommand
            Return db.GetStoredProcCommand(storedProcedureName)
        End Function

        ''' <summary>
        ''' Retorna a representação textual do objeto Database subjacente.
        ''' </summary>
        ''' <returns>O resultado de ToString do objeto Database.</returns>
        Public Overrides Function ToString() As String Implements IDatabase.ToString
            ' BuildParameterName relies on this value to recognise Oracle.
            Return db.ToString
        End Function

        ''' <summary>
        ''' This maps the runtime type of a value to a DbType. A value of Nothing fails at
        ''' value.GetType. Type codes not listed, such as DBNull, reach End Function and return the
        ''' default DbType value, 0, which is DbType.AnsiString.
        ''' </summary>
        Public Function GetDbType(ByVal value As Object) As DbType Implements IDatabase.GetDbType

            Select Case Type.GetTypeCode(value.GetType)
                Case TypeCode.Boolean
                    Return DbType.Boolean
                Case TypeCode.Byte
                    Return DbType.Byte
                ' A single Char is typed as Unicode String, while a String value is typed
                ' AnsiString.
                Case TypeCode.Char
                    Return DbType.String
                Case TypeCode.DateTime
                    Return DbType.DateTime
                Case TypeCode.Decimal
                    Return DbType.Decimal
                Case TypeCode.Double
                    Return DbType.Double
                Case TypeCode.Int16
                    Return DbType.Int16
                Case TypeCode.Int32
                    Return DbType.Int32
                Case TypeCode.Int64
                    Return DbType.Int64
                ' Any type without a specific TypeCode, such as Guid or a byte array, is passed as
                ' DbType.Object.
                Case TypeCode.Object
                    Return DbType.Object
                Case TypeCode.SByte
                    Return DbType.SByte
                Case TypeCode.Single
                    Return DbType.Single
                Case TypeCode.String
                    Return DbType.AnsiString
                Case TypeCode.UInt16
                    Return DbType.UInt16
                Case TypeCode.UInt32
                    Return DbType.UInt32
                Case TypeCode.UInt64
                    Return DbType.UInt64
            End Select

        End Function

#End Region

        'Método usado na interface DE ACESSO A DADOS
        ''' <summary>
        ''' Retorna o objeto Database do Microsoft Enterprise Library.
        ''' </summary>
        ''' <returns>O objeto DataBase.</returns>
        Friend Function GetDatabase() As Microsoft.Practices.EnterpriseLibrary.Data.Database
            ' Calls made directly on the returned object bypass both the trace and the exception
            ' translation done by this class.
            Return db
        End Function

        ''' <summary>
        ''' This writes an XML description of the command only when the "Teltalix.Infra.Persist.BD"
        ''' trace source has more than one listener. The source is created on each call, so
        ''' configuration changes are picked up per command.
        ''' </summary>
        Private Sub GravaTrace(ByVal comm As IDbCommand)
            Dim src As TraceSource = New TraceSource("Teltalix.Infra.Persist.BD")

            ' A TraceSource normally carries the "Default" listener, so a count above one means at
            ' least one listener was configured. With a configuration that clears the list and
            ' adds a single listener, the count is one and nothing is traced.
            If (src.Listeners.Count > 1) Then
                ' Removing it keeps the trace out of the debugger output once a real listener
                ' exists.
                src.Listeners.Remove("Default")

                Dim doc As XmlDocument = New XmlDocument()
                ' The navigator is created before any element is appended. It works over the live
                ' document, so it still sees the finished tree when it is traced.
                Dim nav As XPathNavigator = doc.CreateNavigator()

                Dim root As XmlElement = doc.CreateElement("DbCommand")
                ' The timestamp uses the current culture's short date and time, so it has only
                ' minute precision and its format varies by machine.
                root.SetAttribute("EnviadoEm", Now.ToShortDateString & " " & Now.ToShortTimeString())
                ' Será gravada a data e hora do envio do pacote 
                doc.AppendChild(root)

                Dim node As XmlElement = doc.CreateElement("CommandText")
                node.InnerText = comm.CommandText
                root.AppendChild(node)

                node = doc.CreateElement("CommandTimeout")
                node.InnerText = comm.CommandTimeout
                root.AppendChild(node)

                node = doc.CreateElement("CommandType")
                node.InnerText = [Enum].GetName(GetType(CommandType), comm.CommandType)
                root.AppendChild(node)

                Dim nodeParm As XmlElement = doc.CreateElement("Parameters")

                Dim parm As System.Data.Common.DbParameter
                ' Every parameter is traced with its value converted to text. A command with no
                ' parameters still gets an empty Parameters element.
                For Each parm In comm.Parameters
                    node = doc.CreateElement("Parameter")
                    node.SetAttribute("Name", parm.ParameterName)
                    node.SetAttribute("Value", Convert.ToString(parm.Value))
                    node.SetAttribute("DbType", [Enum].GetName(GetType(System.Data.DbType), parm.DbType))
                    nodeParm.AppendChild(node)
                Next
                root.AppendChild(nodeParm)
                ' Passing the navigator instead of a string lets XML-aware listeners write the
                ' document as XML.
                src.TraceData(TraceEventType.Verbose, 0, nav)
                ' The listeners come from the configuration and are shared by every source of this
                ' name, so they are flushed, not closed.
                src.Flush()
            End If
        End Sub

    End Class

    
End Namespace
