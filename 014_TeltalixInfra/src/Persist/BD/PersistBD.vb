' Builds and runs SQL commands that persist entity objects of type T, reading table names, column
' names, keys, joins and comparison rules from attributes by reflection. The public operations
' (Inclui, Altera, Exclui, ConsultaSimples, Conta, Lista) each ask a matching GetCommand builder
' for a command and then run it through the shared IDatabase, creating it on first use. Builders
' add parameters to the command while assembling its text. The query builders also fill
' tabelasReferenciadas so that MontaJoins can add a JOIN for each related table the query touches.
' Optimistic locking appends a check on CTR_DTH_ATU to UPDATE and DELETE and, when no row is
' affected, rereads that column to tell a concurrent change from a missing row. Lista wraps the
' base SELECT in provider-specific paging SQL and maps each row back into a new T.
Imports System.Data.Common
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports System.Data
Imports System.Text
Imports System.Reflection
Imports Teltalix.Infra.Util
Imports Teltalix.Infra.ED
Imports Teltalix.Infra.Configuracao

Namespace Persist.BD
''' <summary>
''' Generic persistence class for one entity type; T must derive from BaseED and have a
''' parameterless constructor because DR2ED and Lista create new instances. An instance keeps
''' per-call state in fields (sequence, tabelasReferenciadas), so a GetCommand call and the run that
''' uses its result belong together on one instance.
''' </summary>
Public Class PersistBD(Of T As {BaseED, New})
    Implements IPersistBD(Of T)

    ''' <summary>
    ''' Connection name passed to DatabaseWrapper when no connection string is set; an empty value
    ''' selects the wrapper's parameterless constructor.
    ''' </summary>
    Private m_identConexao As String = ""
    ''' <summary>
    ''' Explicit connection string; when not empty it takes priority over m_identConexao, together
    ''' with m_tpProvider.
    ''' </summary>
    Private m_stringConexao As String = ""
    ''' <summary>
    ''' Provider used only together with m_stringConexao; SqlClient unless a constructor or
    ''' TipoDbProvider sets another.
    ''' </summary>
    Private m_tpProvider As TipoBDProvider = TipoBDProvider.SqlClient

    ''' <summary>
    ''' Created lazily by CriaDatabase and cleared by each connection setter, so the next use
    ''' rebuilds it with the new settings.
    ''' </summary>
    Private db As IDatabase
    '----------------------------------------
    ' Variáveis de controle que serão usadas no decorrer do processamento para determinado ED. 
    Private nomeTabPrinc As String = GetNomeTabelaPrinc()
    'Usada para a inclusão de registros caso necessário:
    Private sequence As String
    'Referencia as tabelas usadas no comando SQL gerados. 
    '(Inclui as tabelas referenciadas na parte WHERE do comando, não apenas tabelas relacionadas para retorno de colunas no SELECT do comando)
    'Considera sempre tabelas relacionadas por chave estrangeira. Não usa necessariamente todas as tabelas 
    'identificadas na classe ED, apenas usa aquelas que serão referenciadas na montagem do SQL a partir do 
    'ED que estiver sendo processado no momento. 
    Private tabelasReferenciadas As List(Of String)
    '----------------------------------------

    Public Sub New()
    End Sub
    ''' <summary>
    ''' Selects a connection by name; the connection string stays empty, so CriaDatabase uses this
    ''' name.
    ''' </summary>
    Public Sub New(ByVal idConexao As String)
        m_identConexao = idConexao
    End Sub
    ''' <summary>
    ''' Selects a connection by string and provider, which overrides any connection name set later
    ''' through IdentConexao.
    ''' </summary>
    Public Sub New(ByVal stringConexao As String, ByVal tpProvider As TipoBDProvider)
        m_stringConexao = stringConexao
        m_tpProvider = tpProvider
    End Sub

    Public Property IdentConexao() As String
        Get
            Return m_identConexao
        End Get
        Set(ByVal value As String)
            m_identConexao = value
            ' Dropping the current database object forces CriaDatabase to rebuild it with the new
            ' name on the next call; StringConexao and TipoDbProvider do the same.
            db = Nothing
        End Set
    End Property
    Public Property StringConexao() As String
        Get
            Return m_stringConexao
        End Get
        Set(ByVal value As String)
            m_stringConexao = value
            db = Nothing
        End Set
    End Property
    Public Property TipoDbProvider() As TipoBDProvider Implements IPersistBD(Of T).TipoDbProvider
        Get
            Return m_tpProvider
        End Get
        Set(ByVal value As TipoBDProvider)
            m_tpProvider = value
            db = Nothing
        End Set
    End Property
    ''' <summary>
    ''' Returns the shared database object, creating it on first call; the other methods use the db
    ''' field directly after their own null check.
    ''' </summary>
    Public Function GetDatabase() As IDatabase Implements IPersistBD(Of T).GetDatabase
        If IsNothing(db) Then
            CriaDatabase()
        End If
        Return db
    End Function
    ''' <summary>
    ''' Chooses the wrapper constructor in this order: connection string with provider, then
    ''' connection name, then the wrapper's default connection.
    ''' </summary>
    Private Sub CriaDatabase()
        If m_stringConexao.Equals("") Then
            If m_identConexao.Equals("") Then
                db = New DatabaseWrapper()
            Else
                db = New DatabaseWrapper(m_identConexao)
            End If
        Else
            db = New DatabaseWrapper(m_stringConexao, m_tpProvider)
        End If
    End Sub

    '================================================================================================================
    '   MÉTODOS PRINCIPAIS 

    Public Function GetCommandAltera(ByVal ed As T, Optional persistCfg As PersistConfig = Nothing) As IDbCommand Implements IPersistBD(Of T).GetCommandAltera
        ' Builds an UPDATE for the main table that sets every persisted, informed, non-key column
        ' and locates the row by its primary key. Properties holding their type's default
        ' (Nothing, 0, False) are skipped, so they leave the stored column unchanged. When
        ' optimistic locking is on in both the global config and persistCfg, a CTR_DTH_ATU check
        ' is appended to the WHERE.
        Dim setsTabPrinc As New StringBuilder
        Dim sqlCommand As New StringBuilder
        Dim attsP() As Object
        Dim nParam As String
        Dim comm As DbCommand
        Dim persistBDAtt As PersistBDColAttribute
        Dim persistProprAtt As PersistProprAttribute
        Dim propr As PropertyInfo
        Dim ctrDthAtuOrig As Date

        ' A missing config means defaults, so callers may pass Nothing.
        If IsNothing(persistCfg) Then
            persistCfg = New PersistConfig()
        End If
        If IsNothing(db) Then
            CriaDatabase()
        End If
        ' The command is created before the SQL text so parameters can be added while the SET and
        ' WHERE parts are built; CommandText is assigned at the end.
        comm = db.GetSqlStringCommand(".")

        'Guarda valor da propriedade CTR_DTH_ATU que define a data/hora da última alteração do registro.
        'Este valor será usado no comando UPDATE como prametro para identificar se não houve alteração no registro, ou seja, se 
        'ele ainda é o mesmo registro consultado e que está em alteração.
        'Obs: O valor desta propriedade será atualizado com a data/hora atual antes da montagem e execução do comando UPDATE na base. 
        ctrDthAtuOrig = ed.CtrDthAtu

        ' The original CtrDthAtu is captured before this block because CarregaCtrAtu overwrites it
        ' with the current time; the lock check must compare with the value read from the
        ' database.
        If GetPersistBDTabAtt().TrataCtr Then
            'Carrega valores dos campos de controle de acordo com a data/hora atual
            ed.CarregaCtrAtu()
            'Garante que os valores de inclusão não sejam alterados
            ed.LimpaCtrInc()
        End If

        ' Each property is looked at once; a property without PersistProprAttribute gets a default
        ' attribute, so persistence depends on that attribute's default for Persiste.
        For Each propr In ed.GetType.GetProperties
            attsP = propr.GetCustomAttributes(GetType(PersistProprAttribute), True)
            If attsP.Length > 0 Then
                persistProprAtt = attsP(0)
            Else
                persistProprAtt = New PersistProprAttribute
            End If

            If persistProprAtt.Persiste AndAlso ValorInformado(propr, ed) Then
                attsP = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
                If attsP.Length > 0 Then
                    persistBDAtt = attsP(0)
                Else
                    persistBDAtt = New PersistBDColAttribute
                End If

                ' Primary key columns go only into the WHERE; columns of related tables are
                ' excluded unless they are foreign keys, which live in the main table.
                If Not persistBDAtt.ChavePrimaria And (GetNomeTabela(propr).Equals(nomeTabPrinc) Or _
                                                       persistBDAtt.ChaveEstrangeira) Then
                    setsTabPrinc.Append(GetNomeCampo(propr))
                    setsTabPrinc.Append(" = ")
                    ' For TrataNull properties the value is read as a Boolean flag: True writes a
                    ' literal NULL, otherwise the value is bound as a parameter.
                    If persistBDAtt.TrataNull AndAlso propr.GetValue(ed, Nothing) Then
                        setsTabPrinc.Append("NULL")
                    Else
                        ' The parameter is named after the property, so each property yields one
                        ' distinct parameter within the command.
                        nParam = db.BuildParameterName(propr.Name)
                        setsTabPrinc.Append(nParam)
                        db.AddInParameter(comm, nParam, propr.GetValue(ed, Nothing))
                    End If
                    setsTabPrinc.Append(", ")
                End If
            End If
        Next
        ' Drops the trailing ", "; at least one column must qualify, since on an empty builder
        ' Remove throws.
        setsTabPrinc.Remove(setsTabPrinc.Length - 2, 2)

        sqlCommand.Append("UPDATE ")
        sqlCommand.Append(nomeTabPrinc)
        sqlCommand.Append(" SET ")
        sqlCommand.Append(setsTabPrinc.ToString)
        sqlCommand.Append(" WHERE ")
        ' MontaWhereChavePrimaria adds the key parameters to the same command and throws if a key
        ' property is not informed or none is declared.
        sqlCommand.Append(MontaWhereChavePrimaria(ed, "Altera", comm))

        comm.CommandText = sqlCommand.ToString

        ' MontaCtrConcorrencia relies on the text ending with the WHERE clause, so it must run
        ' after CommandText is set.
        If PRInfraConfig.GetPRInfraConfig.Persist.AtzLockOtimista AndAlso persistCfg.AtzLockOtimista Then
            comm = MontaCtrConcorrencia(ctrDthAtuOrig, comm)
        End If

        Return comm
    End Function
    ''' <summary>
    ''' Runs the UPDATE from GetCommandAltera and raises an exception when no row changed. Provider
    ''' exceptions are translated by PersistBDTrataExcecao; when no translation exists the original
    ''' is rethrown.
    ''' </summary>
    Public Sub Altera(ByVal ed As T, Optional persistCfg As PersistConfig = Nothing) Implements IPersist(Of T).Altera
        If IsNothing(persistCfg) Then
            persistCfg = New PersistConfig()
        End If

        Dim comm As IDbCommand
        ' Read before GetCommandAltera, which replaces ed.CtrDthAtu with the current time when the
        ' table handles control columns.
        Dim ctrDthAtuOrig As Date = ed.CtrDthAtu
        Dim rowAffected As Integer

        Try
            comm = GetCommandAltera(ed, persistCfg)
            rowAffected = db.ExecuteNonQuery(comm)
        Catch ex As Data.SqlClient.SqlException
            ' Same translation pattern as every catch block below: a mapped PersistBDException
            ' replaces the provider error, otherwise Throw keeps the original.
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Data.OracleClient.OracleException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Exception
            Throw
        Finally
            comm = Nothing
        End Try

        ' Zero rows means either the key matched nothing or the CTR_DTH_ATU check failed;
        ' VerificaAtualizacaoConcorrente throws for the second case, otherwise the not-found
        ' exception follows.
        If (rowAffected = 0) Then
            'Verifica se mensagem de erro é referente à atualização concorrente. 
            'Guarda valor da propriedade CtrDthAtu usada para considerar que ainda não houve atualização (caso seja diferente de        
            'MinValue e diferente do valor atual no banco, este momento que é apenas antes de tentar fazer o UPDATE).
            'Obs: O valor desta propriedade no ED será atualizado com a data/hora atual apenas antes da montagem e execução do comando Insert 
            '     na base... o atributo é somente em função da propriedade estar anotada como usada para controle de atualizacao, 
            '     ou seja, ela será verificada em caso de Update ou Delete e alterada apenas em caso de Insert. 
            If PRInfraConfig.GetPRInfraConfig.Persist.AtzLockOtimista AndAlso persistCfg.AtzLockOtimista Then
                VerificaAtualizacaoConcorrente(ed, ctrDthAtuOrig)
            End If
            Throw New PersistBDException("Nenhum registro encontrado para alteração.", PersistBDExceptionType.CHPNaoEnc, Nothing, "")
        End If
    End Sub
    ''' <summary>
    ''' Builds a SELECT of the main table's columns plus the related-table columns of the persisted
    ''' non-TrataNull properties, joined as needed. The filter is either the full primary key or
    ''' every informed property, chosen by ExigeChavePrimaria.
    ''' </summary>
    Private Function GetCommandConsultaSimples(ByVal ed As T, ByVal persistCfg As PersistConfig) As IDbCommand Implements IPersistBD(Of T).GetCommandConsultaSimples
        Dim sqlWhere As String
        Dim sqlCampos As New StringBuilder()
        Dim sqlJoins As String
        Dim sqlCommand As New StringBuilder()
        Dim attsP() As Object
        Dim nomeTabela As String
        Dim comm As IDbCommand
        Dim persistBDAtt As PersistBDColAttribute
        Dim persistProprAtt As PersistProprAttribute
        Dim propr As PropertyInfo

        If IsNothing(persistCfg) Then
            persistCfg = New PersistConfig()
        End If
        If IsNothing(db) Then
            CriaDatabase()
        End If
        comm = db.GetSqlStringCommand(".")

        '=============================================================================================================
        '   Monta parte SELECT do comando SQL
        tabelasReferenciadas = New List(Of String)

        ' Main table columns come through table.*, so only columns of other tables are listed one
        ' by one.
        sqlCampos.Append(nomeTabPrinc)
        sqlCampos.Append(".*, ")

        For Each propr In ed.GetType.GetProperties
            attsP = propr.GetCustomAttributes(GetType(PersistProprAttribute), True)
            If attsP.Length > 0 Then
                persistProprAtt = attsP(0)
            Else
                persistProprAtt = New PersistProprAttribute
            End If

            If persistProprAtt.Persiste Then
                attsP = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
                If attsP.Length > 0 Then
                    persistBDAtt = attsP(0)
                Else
                    persistBDAtt = New PersistBDColAttribute
                End If

                'Neste método são retornados apenas os campos allowDBNull = False e das demais tabelas relacionadas a partir da tabela principal.

                If Not persistBDAtt.TrataNull Then
                    ' GetNomeTabela returns the related table only for non-foreign-key properties
                    ' with IdentTabelaRelac; everything else maps to the main table and is covered
                    ' by table.*.
                    nomeTabela = GetNomeTabela(propr)
                    If Not nomeTabela.Equals(nomeTabPrinc) Then
                        sqlCampos.Append(nomeTabela)
                        sqlCampos.Append(".")
                        sqlCampos.Append(GetNomeCampo(propr))
                        sqlCampos.Append(", ")

                        ' Names are stored in upper case so MontaJoins can find them regardless of
                        ' the case used in the attributes.
                        If Not tabelasReferenciadas.Contains(nomeTabela.ToUpper) Then
                            tabelasReferenciadas.Add(nomeTabela.ToUpper)
                        End If
                    End If
                End If
            End If
        Next
        ' Removes the ", " after table.* or after the last related column, which is always
        ' present, so this never runs on an empty builder.
        sqlCampos.Remove(sqlCampos.Length - 2, 2)

        '=============================================================================================================
        '   Monta parte WHERE do comando SQL
        If persistCfg.ExigeChavePrimaria Then
            ' Must follow the field loop and precede MontaJoins: MontaWherePesquisa also adds to
            ' tabelasReferenciadas the tables used only in the filter.
            sqlWhere = MontaWhereChavePrimaria(ed, "ConsultaSimples", comm)
        Else
            ' With no informed property the filter would be empty and the query would return the
            ' whole table, which ConsultaSimples does not allow.
            sqlWhere = MontaWherePesquisa(ed, comm)
            If sqlWhere.Length = 0 Then
                Throw New PersistBDException("Método ConsultaSimples exige que o ED passado como parâmetro tenha alguma propriedade com valor informado.", PersistBDExceptionType.CHPNaoEnc, Nothing, "")
            End If
        End If

        '=============================================================================================================
        '   Monta parte JOIN do comando SQL
        sqlJoins = MontaJoins()
        ' Cleared so a later call to MontaWherePesquisa outside a builder does not add to a stale
        ' list.
        tabelasReferenciadas = Nothing

        sqlCommand.Append("SELECT ")
        sqlCommand.Append(sqlCampos.ToString)
        sqlCommand.Append(" FROM ")
        sqlCommand.Append(nomeTabPrinc)
        ' sqlJoins starts with a space when not empty, e.g. " INNER JOIN CLIENTE ON
        ' PEDIDO.ID_CLIENTE=CLIENTE.ID_CLIENTE".
        sqlCommand.Append(sqlJoins)
        sqlCommand.Append(" WHERE ")
        sqlCommand.Append(sqlWhere)

        comm.CommandText = sqlCommand.ToString

        Return comm
    End Function
    ''' <summary>
    ''' Overload that builds a default config with only ExigeChavePrimaria set from exigeCHP.
    ''' </summary>
    Private Function GetCommandConsultaSimples(ByVal ed As T, ByVal exigeCHP As Boolean) As IDbCommand Implements IPersistBD(Of T).GetCommandConsultaSimples
        Dim persistConfig As New PersistConfig()
        persistConfig.ExigeChavePrimaria = exigeCHP
        Return GetCommandConsultaSimples(ed, persistConfig)
    End Function
    ''' <summary>
    ''' Uses a default PersistConfig, so ExigeChavePrimaria takes the value set by PersistConfig's
    ''' constructor.
    ''' </summary>
    Public Function GetCommandConsultaSimples(ByVal ed As T) As IDbCommand Implements IPersistBD(Of T).GetCommandConsultaSimples
        Return GetCommandConsultaSimples(ed, New PersistConfig())
    End Function
    ''' <summary>
    ''' Runs the single-record query and maps the row into a new T. Only ExigeChavePrimaria from
    ''' persistCfg reaches the command builder. Exactly one row is required: none raises
    ''' NenhumRegEnc, a second raises MapeamentoED.
    ''' </summary>
    Public Function ConsultaSimples(ByVal ed As T, ByVal persistCfg As PersistConfig) As T Implements IPersist(Of T).ConsultaSimples
        Dim dr As IDataReader = Nothing
        Dim retEd As T
        Dim comm As IDbCommand

        Try
            ' The builder creates db if needed, so db is set before ExecuteReader runs.
            comm = GetCommandConsultaSimples(ed, persistCfg.ExigeChavePrimaria)
            dr = db.ExecuteReader(comm)

            If dr.Read Then
                ' Column names come from table.* and the related columns, so they are converted
                ' through BuscaPropriedade and columns without a matching property are ignored.
                retEd = DR2ED(dr, True, False)
                ' Reading one more row detects a filter that is not unique before the result is
                ' returned.
                If dr.Read Then
                    Throw New PersistBDException("Mais de um registro foi retornado na execução do método ConsultaSimples.", PersistBDExceptionType.MapeamentoED, Nothing, "")
                End If
                Return retEd
            Else
                Throw New PersistBDException("Nenhum registro encontrado na consulta.", PersistBDExceptionType.NenhumRegEnc, Nothing, "")
            End If
        Catch ex As Data.SqlClient.SqlException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Data.OracleClient.OracleException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Exception
            Throw
        Finally
            ' The reader is closed on every path, including the exceptions thrown inside the Try.
            If Not IsNothing(dr) AndAlso Not dr.IsClosed Then dr.Close()
        End Try
    End Function
    Public Function ConsultaSimples(ByVal ed As T) As T Implements IPersist(Of T).ConsultaSimples
        Return ConsultaSimples(ed, New PersistConfig())
    End Function
    Public Function ConsultaSimples(ByVal ed As T, ByVal exigeCHP As Boolean) As T Implements IPersist(Of T).ConsultaSimples
        Dim persistConfig As New PersistConfig()
        persistConfig.ExigeChavePrimaria = exigeCHP
        Return ConsultaSimples(ed, persistConfig)
    End Function
    ''' <summary>
    ''' Runs a caller-supplied command and maps only its first row; extra rows are ignored. Every
    ''' column must match a property, otherwise DR2ED throws MapeamentoED. The db field must already
    ''' exist, e.g. from building the command with a GetCommand method.
    ''' </summary>
    Public Function ConsultaSimples(ByVal command As IDbCommand) As T Implements IPersistBD(Of T).ConsultaSimples
        Dim dr As IDataReader = Nothing
        Try
            dr = db.ExecuteReader(command)
            If dr.Read Then
                Return DR2ED(dr, True, True)
            Else
                Throw New PersistBDException("Nenhum registro encontrado na consulta.", PersistBDExceptionType.NenhumRegEnc, Nothing, "")
            End If
        Catch ex As Data.SqlClient.SqlException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Data.OracleClient.OracleException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Exception
            Throw
        Finally
            If Not IsNothing(dr) AndAlso Not dr.IsClosed Then dr.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds SELECT COUNT(*) over the main table with joins for the tables the filter touches;
    ''' with no informed property in edPesq there is no WHERE and every row is counted.
    ''' </summary>
    Public Function GetCommandConta(ByVal edPesq As BaseED) As IDbCommand Implements IPersistBD(Of T).GetCommandConta
        Dim sqlWhere As String
        Dim sqlJoins As String
        Dim sqlCommand As New StringBuilder()
        Dim comm As IDbCommand

        If IsNothing(db) Then
            CriaDatabase()
        End If
        comm = db.GetSqlStringCommand(".")

        '=============================================================================================================
        '   Monta parte WHERE do comando SQL
        tabelasReferenciadas = New List(Of String)
        ' Runs before MontaJoins so that related tables used in the filter get their JOIN.
        sqlWhere = MontaWherePesquisa(edPesq, comm)

        '=============================================================================================================
        '   Monta parte JOINS do comando SQL
        sqlJoins = MontaJoins()
        tabelasReferenciadas = Nothing

        sqlCommand.Append("SELECT COUNT(*) FROM ")
        sqlCommand.Append(nomeTabPrinc)
        sqlCommand.Append(sqlJoins)
        If sqlWhere.Length > 0 Then
            sqlCommand.Append(" WHERE ")
            sqlCommand.Append(sqlWhere)
        End If

        comm.CommandText = sqlCommand.ToString

        Return comm
    End Function
    Public Function Conta(ByVal edPesq As BaseED) As Long Implements IPersist(Of T).Conta
        Dim comm As IDbCommand
        '
        comm = GetCommandConta(edPesq)
        '
        Return Conta(comm)
    End Function
    ''' <summary>
    ''' Runs a count command and converts the scalar result to Long; the command must return a
    ''' number in its first column.
    ''' </summary>
    Public Function Conta(ByVal command As IDbCommand) As Long Implements IPersistBD(Of T).Conta
        '
        Try
            Return db.ExecuteScalar(command)
        Catch ex As Data.SqlClient.SqlException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Data.OracleClient.OracleException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Builds a DELETE on the main table, filtered by the primary key or by every informed
    ''' property. Optimistic locking needs the key filter, so that combination is rejected before
    ''' any SQL is built.
    ''' </summary>
    Public Function GetCommandExclui(ByVal ed As T, ByVal persistCfg As PersistConfig) As IDbCommand Implements IPersistBD(Of T).GetCommandExclui
        Dim sqlWhere As String
        Dim sqlCommand As New StringBuilder()
        Dim comm As IDbCommand
        'Guarda valor da propriedade CtrDthAtu que define a data/hora da última alteração do registro. 
        'Este valor será usado no comando DELETE como parãmetro para identificar se não houve alteração no registro, ou seja, se 
        'ele ainda é o mesmo registro consultado e que está em alteração.
        Dim ctrDthAtuOrig As Date

        If IsNothing(persistCfg) Then
            persistCfg = New PersistConfig()
        End If

        ' With locking on and the key not required, the lock check would rest on an arbitrary
        ' filter; the config is refused instead.
        If PRInfraConfig.GetPRInfraConfig.Persist.AtzLockOtimista AndAlso _
           persistCfg.AtzLockOtimista AndAlso Not persistCfg.ExigeChavePrimaria Then
            Throw New PersistBDException("Configuração inválida para método Exclui: LockOtimista=True e ExigeChavePrimaria=False.", PersistBDExceptionType.ErroInternoTrataExcecao, Nothing, "")
        End If

        ' Kept for the CTR_DTH_ATU check; DELETE does not change the ED, so this matches
        ' ed.CtrDthAtu at call time.
        ctrDthAtuOrig = ed.CtrDthAtu
        If IsNothing(db) Then
            CriaDatabase()
        End If
        comm = db.GetSqlStringCommand(".")

        '=============================================================================================================
        '   Monta parte WHERE do comando SQL
        If persistCfg.ExigeChavePrimaria Then
            sqlWhere = MontaWhereChavePrimaria(ed, "Exclui", comm)
        Else
            sqlWhere = MontaWherePesquisa(ed, comm)
            ' An empty filter would delete every row, so at least one informed property is
            ' required.
            If sqlWhere.Length = 0 Then
                Throw New PersistBDException("O método Exclui exige que o ED passado como parâmetro tenha alguma propriedade com valor informado como critério.", PersistBDExceptionType.CHPNaoEnc, Nothing, "")
            End If
        End If
        sqlCommand.Append("DELETE FROM ")
        sqlCommand.Append(nomeTabPrinc)
        sqlCommand.Append(" WHERE ")
        sqlCommand.Append(sqlWhere)

        comm.CommandText = sqlCommand.ToString

        ' Appended after the WHERE, so the row is deleted only if CTR_DTH_ATU still holds the
        ' value the ED carries.
        If PRInfraConfig.GetPRInfraConfig.Persist.AtzLockOtimista AndAlso persistCfg.AtzLockOtimista Then
            comm = MontaCtrConcorrencia(ctrDthAtuOrig, comm)
        End If

        Return comm
    End Function
    ''' <summary>
    ''' Both PersistConfig constructor arguments receive exigeCHP.
    ''' </summary>
    Public Function GetCommandExclui(ByVal ed As T, ByVal exigeCHP As Boolean) As IDbCommand Implements IPersistBD(Of T).GetCommandExclui
        Dim ltemp As Boolean = exigeCHP
        ltemp = exigeCHP
        Return GetCommandExclui(ed, New PersistConfig(ltemp, exigeCHP))
    End Function
    Public Function GetCommandExclui(ByVal ed As T) As IDbCommand Implements IPersistBD(Of T).GetCommandExclui
        Return GetCommandExclui(ed, New PersistConfig())
    End Function
    ''' <summary>
    ''' Deletes and returns the number of rows removed. The command is built outside the Try, so
    ''' errors raised while building it are not translated. With no row deleted, a lock conflict is
    ''' reported first; a not-found exception follows only when the key was required, otherwise 0 is
    ''' returned.
    ''' </summary>
    Public Function Exclui(ByVal ed As T, ByVal persistCfg As PersistConfig) As Long Implements IPersist(Of T).Exclui
        Dim rowAffected As Long
        Dim comm As IDbCommand
        Dim ctrDthAtuOrig As Date
        '
        If IsNothing(persistCfg) Then
            persistCfg = New PersistConfig()
        End If
        '
        ctrDthAtuOrig = ed.CtrDthAtu

        comm = GetCommandExclui(ed, persistCfg)

        Try
            rowAffected = db.ExecuteNonQuery(comm)
        Catch ex As Data.SqlClient.SqlException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Data.OracleClient.OracleException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        End Try

        ' rowAffected of 0 under a search filter is a valid result, so only the key path turns it
        ' into an error.
        If (rowAffected = 0) Then
            If PRInfraConfig.GetPRInfraConfig.Persist.AtzLockOtimista AndAlso persistCfg.AtzLockOtimista Then
                VerificaAtualizacaoConcorrente(ed, ctrDthAtuOrig)
            End If
            If persistCfg.ExigeChavePrimaria Then
                Throw New PersistBDException("Nenhum registro encontrado para exclusão.", PersistBDExceptionType.NenhumRegEnc, Nothing, "")
            End If
        End If

        ' With a search filter this can exceed 1, e.g. a filter matching 3 rows returns 3.
        Return rowAffected
    End Function
    Public Function Exclui(ByVal ed As T, ByVal exigeCHP As Boolean) As Long Implements IPersist(Of T).Exclui
        Dim ltemp As Boolean = exigeCHP
        ltemp = exigeCHP
        Return Exclui(ed, New PersistConfig(ltemp, exigeCHP))
    End Function
    Public Function Exclui(ByVal ed As T) As Long Implements IPersist(Of T).Exclui
        Return Exclui(ed, New PersistConfig())
    End Function
    ''' <summary>
    ''' Builds an INSERT for the main table from persisted, informed, non-TrataNull properties of
    ''' the main table, plus foreign keys. On Oracle, a property with IdentSequence gets
    ''' sequence.NEXTVAL instead of a parameter, and the sequence name is kept in the sequence field
    ''' for Inclui to read back.
    ''' </summary>
    Public Function GetCommandInclui(ByVal ed As T) As IDbCommand Implements IPersistBD(Of T).GetCommandInclui
        Dim comm As DbCommand
        Dim attsP() As Object
        Dim nColuna As String
        Dim nParam As String
        Dim sqlCampos As New StringBuilder()
        Dim sqlValores As New StringBuilder()
        Dim sqlCommand As New StringBuilder()
        Dim persistBDAtt As PersistBDColAttribute
        Dim persistProprAtt As PersistProprAttribute
        Dim propr As PropertyInfo
        Dim nSequence As String
        Dim dthAtual As Date

        ' Control columns receive the same timestamp; with CtrAtuNoInsert the update stamp equals
        ' the insert stamp, so a later Altera can compare with it.
        If GetPersistBDTabAtt().TrataCtr Then
            'Carrega valores dos campos de controle de acordo com a data/hora atual
            '
            'Guarda data/hora usada na inclusão para usar no tratamento do controle de concorrência (caso esteja ativo)
            dthAtual = DateTime.Now
            ed.CarregaCtrInc(dthAtual)
            If PRInfraConfig.GetPRInfraConfig.Persist.CtrAtuNoInsert Then
                ed.CarregaCtrAtu(dthAtual)
            End If
        End If

        If IsNothing(db) Then
            CriaDatabase()
        End If

        comm = db.GetSqlStringCommand(".")
        ' Reset here so a sequence from an earlier insert of this instance is not read back by
        ' Inclui.
        sequence = ""
        For Each propr In ed.GetType.GetProperties
            nSequence = ""
            attsP = propr.GetCustomAttributes(GetType(PersistProprAttribute), True)
            If attsP.Length > 0 Then
                persistProprAtt = attsP(0)
            Else
                persistProprAtt = New PersistProprAttribute
            End If

            If persistProprAtt.Persiste Then
                attsP = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
                If attsP.Length > 0 Then
                    persistBDAtt = attsP(0)
                Else
                    persistBDAtt = New PersistBDColAttribute
                End If

                'Avaliação se existe sequence associado à propriedade. 
                'Para Oracle, esta avaliação pode estar baseada na propriedade ChavePrimaria ou IdentSequence, pois caso o IdentSequence 
                'tenha sido informado ele será considerado (independente se foi marcada a chave primária). 
                'Para SQL, serão atribuídos valores apenas para os campos com ChavePrimaria=True (serão desconsiderados os valores dos 
                'campos de chaveprimária que utilizem autoincremento e ChavePrimária=False). 
                If db.ToString.EndsWith("OracleDatabase") AndAlso Not persistBDAtt.IdentSequence.Equals("") Then
                    ' Only the last property with a sequence is remembered when several declare
                    ' one; each still gets NEXTVAL in VALUES.
                    nSequence = persistBDAtt.IdentSequence
                    sequence = persistBDAtt.IdentSequence
                End If

                nColuna = persistBDAtt.IdentColuna

                'Se for tabela relacionada então IdentColuna não pode estar vazia se sobrescrever o nome de campo
                If (persistBDAtt.IdentTabelaRelac.Equals("") Or _
                    persistBDAtt.ChaveEstrangeira) AndAlso _
                   Not persistBDAtt.TrataNull AndAlso _
                   (ValorInformado(propr, ed) Or _
                    Not nSequence.Equals("")) Then
                    ' A property with a sequence is included even when its value is default,
                    ' because its value comes from NEXTVAL; other default-valued properties are
                    ' omitted and the column keeps the database default.
                    If persistBDAtt.IdentColuna.Equals("") Then
                        nColuna = PersistBDUtil.MontaNomeCol(propr.Name)
                    Else
                        nColuna = persistBDAtt.IdentColuna
                    End If
                    sqlCampos.Append(nColuna)
                    sqlCampos.Append(", ")

                    ' Parameter names come from property names, e.g. a property Nome becomes the
                    ' provider's parameter form of Nome in VALUES and in the parameter list.
                    If nSequence.Equals("") Then
                        nParam = db.BuildParameterName(propr.Name)
                        sqlValores.Append(nParam)
                        'Coloca o valor do parâmetro.
                        db.AddInParameter(comm, nParam, propr.GetValue(ed, Nothing))
                    Else
                        sqlValores.Append(nSequence & ".NEXTVAL")
                    End If
                    sqlValores.Append(", ")
                End If

            End If
        Next
        ' Both lists get exactly one entry per included column, so they stay aligned; at least one
        ' column must qualify, otherwise Remove throws.
        sqlCampos.Remove(sqlCampos.Length - 2, 2)
        sqlValores.Remove(sqlValores.Length - 2, 2)

        sqlCommand.Append("INSERT INTO ")
        sqlCommand.Append(nomeTabPrinc)
        sqlCommand.Append(" (")
        sqlCommand.Append(sqlCampos.ToString)
        sqlCommand.Append(") VALUES (")
        sqlCommand.Append(sqlValores.ToString)
        sqlCommand.Append(")")

        comm.CommandText = sqlCommand.ToString

        Return comm
    End Function
    ''' <summary>
    ''' Runs the INSERT from GetCommandInclui and returns the generated key as Long: SCOPE_IDENTITY
    ''' on SQL Server, the sequence CURRVAL on Oracle when a sequence was used. With no generated
    ''' key the result is 0, through a DBNull check or the conversion of Nothing to Long.
    ''' </summary>
    Public Function Inclui(ByVal ed As T) As Long Implements IPersist(Of T).Inclui
        Dim comm As IDbCommand
        Dim ultNroSeq As Object = Nothing
        Dim sqlCommand As New StringBuilder

        comm = GetCommandInclui(ed)

        ' The provider is identified from the text of db.ToString; any other text falls to the
        ' plain ExecuteNonQuery branch.
        If db.ToString.EndsWith("SqlDatabase") Then
            'Para o SQL, usa o insert com geração de sequence do próprio BD. 
            sqlCommand.Append(comm.CommandText)
            ' Appending the identity query to the same batch returns the key generated by this
            ' INSERT in the same scope; a table without identity yields DBNull, later turned into
            ' 0.
            sqlCommand.Append("; select SCOPE_IDENTITY()")
            comm.CommandText = sqlCommand.ToString

            Try
                ultNroSeq = db.ExecuteScalar(comm)
            Catch ex As Data.SqlClient.SqlException
                Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
                If Not IsNothing(per) Then
                    Throw per
                Else
                    Throw
                End If
            End Try
        ElseIf db.ToString.EndsWith("OracleDatabase") Then
            'Para o Oracle é necessário carregar o valor do sequence manualmente!!!!
            Try
                ' The INSERT runs first because CURRVAL only has a value in the session after
                ' NEXTVAL ran.
                db.ExecuteNonQuery(comm)
            Catch ex As Data.OracleClient.OracleException
                Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
                If Not IsNothing(per) Then
                    Throw per
                Else
                    Throw
                End If
            End Try
            'Se existe campo ID associado à tabela, então recupera o valor do próximo sequence
            If Not sequence.Equals("") Then
                ' The INSERT parameters are removed so they are not sent with the sequence query,
                ' which has none.
                comm.Parameters.Clear()
                sqlCommand = New StringBuilder()
                sqlCommand.Append("SELECT ")
                sqlCommand.Append(sequence)
                sqlCommand.Append(".CURRVAL FROM DUAL")
                comm.CommandText = sqlCommand.ToString
                Try
                    ultNroSeq = db.ExecuteScalar(comm)
                Catch ex As Data.OracleClient.OracleException
                    Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
                    If Not IsNothing(per) Then
                        Throw per
                    Else
                        Throw
                    End If
                Catch ex As Exception
                    Throw
                End Try
                ' Cleared after reading so a later Inclui on this instance without a sequence does
                ' not query it again.
                sequence = ""
            End If
        Else
            db.ExecuteNonQuery(comm)
        End If

        If IsDBNull(ultNroSeq) Then
            ultNroSeq = 0
        End If

        Return ultNroSeq
    End Function

    '================================================================================================================
    '   MÉTODOS RELACIONADOS À LISTAGEM DE REGISTROS


    '----------------------------------------------------------------------------------------------------
    'Monta o comando SQL base da listagem, com os campos, condições, relacionamentos e a cláusula order by.
    'A paginação é acrescentada depois, a partir deste comando.
    Public Function GetCommandLista(ByVal edPesq As BaseED, ByVal propLista As IList(Of PropertyInfo), _
                             ByVal propOrdem As IList(Of PersistOrdem)) As IDbCommand Implements IPersistBD(Of T).GetCommandLista

        ' Sets up the SELECT list from propLista, aliasing each column with its property name so
        ' DR2ED can map rows by name. tabelasReferenciadas collects every non-main table used by
        ' fields, filter and ordering before MontaJoins runs. A null element in either list raises
        ' ArgumentException.
        Dim wherec As String, joinsc As String
        Dim camposSelect As New StringBuilder()
        Dim sqlCondOrdenacao As StringBuilder
        Dim sqlCommand As New StringBuilder()
        Dim comm As IDbCommand
        Dim nomeTabela As String
        Dim propOr As PersistOrdem
        Dim propSel As PropertyInfo

        'Monta campos do SELECT
        'Monta condição de ordenação
        If IsNothing(db) Then CriaDatabase()
        comm = db.GetSqlStringCommand(".")

        '
        tabelasReferenciadas = New List(Of String)

        For Each propSel In propLista
            If IsNothing(propSel) Then
                Throw New System.ArgumentException("Elemento da lista de propriedades está nulo. Verifique a montagem desta lista.", "propLista")
            End If
            ' Aliases such as "CLIENTE.NOME_CLIENTE AS NomeCliente" let DR2ED find the property by
            ' exact name, ignoring case.
            nomeTabela = GetNomeTabela(propSel)
            camposSelect.Append(nomeTabela)
            camposSelect.Append(".")
            camposSelect.Append(GetNomeCampo(propSel))
            camposSelect.Append(" AS ")
            camposSelect.Append(propSel.Name)
            camposSelect.Append(", ")
            'Obs.: Se a ordenação envolver tabelas diferentes, eu nao força relacionamento, cabe à classe de
            'ED estar fazendo o relacionamento. 
            If (Not nomeTabela.Equals(nomeTabPrinc) AndAlso Not tabelasReferenciadas.Contains(nomeTabela.ToUpper)) Then
                tabelasReferenciadas.Add(nomeTabela.ToUpper)
            End If
        Next
        camposSelect.Remove(camposSelect.Length - 2, 2)
        ' The filter is built after the field list, so its tables join the same list.
        wherec = MontaWherePesquisa(edPesq, comm)

        'Monta condição de ordenação
        sqlCondOrdenacao = New StringBuilder
        '
        For Each propOr In propOrdem
            If IsNothing(propOr.Propriedade) Then
                Throw New System.ArgumentException("Elemento da lista de propriedades está nulo. Verifique a montagem desta lista.", "propOrdem")
            End If
            nomeTabela = GetNomeTabela(propOr.Propriedade)
            sqlCondOrdenacao.Append(nomeTabela)
            sqlCondOrdenacao.Append(".")
            sqlCondOrdenacao.Append(GetNomeCampo(propOr.Propriedade))
            ' Any value other than Ascendente produces DESC.
            If propOr.Ordenacao = Util.Ordenacao.Ascendente Then
                sqlCondOrdenacao.Append(" ASC, ")
            Else
                sqlCondOrdenacao.Append(" DESC, ")
            End If
            'Obs.: Se a ordenação envolver tabelas diferentes, eu nao força relacionamento, cabe à classe de
            'ED estar fazendo o relacionamento. 
            If (Not nomeTabela.Equals(nomeTabPrinc) AndAlso Not tabelasReferenciadas.Contains(nomeTabela.ToUpper)) Then
                tabelasReferenciadas.Add(nomeTabela.ToUpper)
            End If
        Next
        ' With an empty propOrdem no ORDER BY is written; the paged list types in MontaPaginacao
        ' then reject the command.
        If sqlCondOrdenacao.Length > 0 Then
            'A condição termina com vírgula, por isso a remoção de 2 caracteres
            sqlCondOrdenacao.Remove(sqlCondOrdenacao.Length - 2, 2)
        End If

        'Monta parte join do comando Sql
        joinsc = MontaJoins()
        tabelasReferenciadas = Nothing

        'Monta comando sql
        sqlCommand.Append("SELECT ")
        sqlCommand.Append(camposSelect.ToString)
        sqlCommand.Append(" FROM ")
        sqlCommand.Append(nomeTabPrinc)
        sqlCommand.Append(joinsc)
        ' An empty filter leaves the listing unfiltered.
        If wherec.Length > 0 Then
            sqlCommand.Append(" WHERE ")
            sqlCommand.Append(wherec.ToString)
        End If
        If sqlCondOrdenacao.Length > 0 Then
            sqlCommand.Append(" ORDER BY ")
            sqlCommand.Append(sqlCondOrdenacao.ToString)
        End If

        comm.CommandText = sqlCommand.ToString

        Return comm
    End Function
    ''' <summary>
    ''' Rewrites commLista's text in place with paging SQL for SQL Server or Oracle according to
    ''' lstConfig.TipoLista, and returns the same command. The limited and "continua" types ask for
    ''' one row more than QtdLinhas so Lista can tell whether more rows exist. A type without a case
    ''' for the provider, or another provider, leaves the text unchanged.
    ''' </summary>
    Public Function MontaPaginacao(ByVal commLista As IDbCommand, ByRef lstConfig As ListaConfig) As IDbCommand
        Dim qtdLinhas, nroPagina As Integer
        Dim sqlComm As String
        Dim condO As String
        Dim iPos As Integer
        Dim qtdTotal As Integer
        Dim sqlCount As String

        ' lstConfig is ByRef, so a new default config created here is seen by the caller.
        If IsNothing(lstConfig) Then lstConfig = New ListaConfig

        qtdLinhas = lstConfig.QtdLinhas
        nroPagina = lstConfig.NroPagina

        ' QtdLinhas below 1 is refused for every list type and provider, before the text is
        ' touched.
        If qtdLinhas < 1 Then
            Throw New ArgumentException("Quantidade linhas da página ou da consulta atual " & _
            "não informado ou inválido.", "ListaConfig.QtdLinhas")
        End If

        sqlComm = commLista.CommandText

        If db.ToString.EndsWith("SqlDatabase") Then
            Select Case lstConfig.TipoLista
                Case TipoLista.TamanhoLimitado
                    ' Inserts TOP after the first "Select "; e.g. QtdLinhas 10 gives "SELECT TOP
                    ' 11 ...", the eleventh row signalling a next page.
                    sqlComm = sqlComm.Insert(sqlComm.IndexOf("Select ", StringComparison.CurrentCultureIgnoreCase) + 7, "TOP " & qtdLinhas + 1 & " ")

                Case TipoLista.PaginadaComContinua, TipoLista.PaginadaComTotal
                    If nroPagina < 1 Then
                        Throw New ArgumentException("Número da página atual não informado ou inválido.", "ListaConfig.NroPagina")
                    End If
                    'Para este caso, obtém cláusula Order by para usá-la dentro do row_number
                    'Extrai cláusula 'Order by' do comando e guarda valor para usá-la dentro do row_number()
                    iPos = sqlComm.IndexOf("ORDER BY", StringComparison.CurrentCultureIgnoreCase)
                    ' The ORDER BY must exist and cannot start the text; its clause is moved into
                    ' ROW_NUMBER() OVER and removed from the outer query, where SQL Server rejects
                    ' it inside a derived table.
                    If iPos > 0 Then
                        condO = sqlComm.Substring(iPos)
                        condO = condO.Replace(";", "")
                        ' condO starts with ORDER BY, so any later match at an index above 0 means
                        ' a second ORDER BY in the command.
                        sqlComm = sqlComm.Substring(0, iPos)
                        'Verifica se foi informado apenas uma cláusula Order by no comando
                        'Se condO contém ORDER BY, então há dois OrderBy no comando e isto não é permitido pois já é adicionado
                        'um por conta dos campos que estão sendo usados na paginação.
                        If condO.IndexOf("ORDER BY", StringComparison.CurrentCultureIgnoreCase) > 0 Then
                            Throw New ArgumentException("O tipo de lista '" & lstConfig.TipoLista.ToString &
                                                        "' exige que apenas uma única cláusula 'Order By' seja informada no comando SQL.", "IDbCommand")
                        End If
                    Else
                        Throw New ArgumentException("O tipo de lista '" & lstConfig.TipoLista.ToString &
                                                    "' exige que a cláusula 'Order By' seja informada no comando SQL.", "IDbCommand")
                    End If
                    ' RowNumb is inserted before the first " FROM ", so the select list must not
                    ' contain " FROM " in a subquery before the main one.
                    iPos = sqlComm.IndexOf(" FROM ", StringComparison.CurrentCultureIgnoreCase)
                    sqlComm = sqlComm.Insert(iPos, ", ROW_NUMBER() OVER (" & condO & ") AS RowNumb ")
                    If lstConfig.TipoLista = TipoLista.PaginadaComTotal Then
                        iPos = sqlComm.IndexOf(" FROM ", StringComparison.CurrentCultureIgnoreCase)
                        ' The count reuses the FROM and WHERE of the query, without the ORDER BY
                        ' already removed. Example: page 3 with 10 rows keeps RowNumb 21 to 30,
                        ' and every row carries the same RowsCount.
                        sqlComm = "DECLARE @RowsCount INT; " &
                                  "SET @RowsCount=(SELECT count(*) " & sqlComm.Substring(iPos) & " ); " &
                                  "SELECT *, @RowsCount AS RowsCount " &
                                  "FROM (" & sqlComm & ") AS PAG " &
                                  "WHERE PAG.RowNumb > " & (nroPagina - 1) * qtdLinhas &
                                  " AND PAG.RowNumb < " & nroPagina * qtdLinhas + 1
                    Else
                        ' The upper bound is one row past the page: page 3 with 10 rows keeps
                        ' RowNumb 21 to 31, the 31st telling Lista a next page exists.
                        sqlComm = "SELECT * " &
                                  "FROM (" & sqlComm & ") AS PAG " &
                                  "WHERE PAG.RowNumb > " & (nroPagina - 1) * qtdLinhas &
                                  " AND PAG.RowNumb < " & nroPagina * qtdLinhas + 2
                    End If
            End Select
        ElseIf db.ToString.EndsWith("OracleDatabase") Then
            Select Case lstConfig.TipoLista
                Case TipoLista.TamanhoLimitado
                    ' ROWNUM is applied outside the original query so it numbers rows after its
                    ' ORDER BY; QtdLinhas 10 keeps 11 rows.
                    sqlComm = "SELECT ORIG.* " &
                              "FROM (" & sqlComm & ") ORIG " &
                              "WHERE ROWNUM < " & qtdLinhas + 2
                Case TipoLista.PaginadaComContinua
                    If nroPagina < 1 Then
                        Throw New ArgumentException("Número da página atual não informado ou inválido.", "ListaConfig.NroPagina")
                    End If
                    ' ROWNUM is fixed in the innermost wrapper, after the ordering, and the two
                    ' outer levels cut the range; page 2 with 10 rows keeps RowNumb 11 to 21.
                    sqlComm = "SELECT PAG2.* " &
                              "FROM " &
                              "(SELECT PAG1.* " &
                                      "FROM (SELECT ORIG.*, ROWNUM AS RowNumb " &
                                            "FROM (" & sqlComm & ") ORIG) PAG1 " &
                                       "WHERE PAG1.RowNumb < " & nroPagina * qtdLinhas + 2 & ") PAG2 " &
                              "WHERE PAG2.RowNumb > " & (nroPagina - 1) * qtdLinhas
                ' The total is fetched with a separate query before the page query, since it is
                ' embedded as a literal.
                Case TipoLista.PaginadaComTotal
                    If nroPagina < 1 Then
                        Throw New ArgumentException("Número da página atual não informado ou inválido.", "ListaConfig.NroPagina")
                    End If
                    'Monta a rotina de Paginação para Oracle que irá imprimir o total de linhas de acordo com a consulta encontrada.
                    iPos = sqlComm.IndexOf(" FROM ", StringComparison.CurrentCultureIgnoreCase)
                    ' Expects an ORDER BY in the command text; the count text is cut just before
                    ' it.
                    sqlCount = "SELECT Count(*) AS RowsCount " & sqlComm.Substring(iPos)
                    iPos = sqlCount.IndexOf("ORDER BY", StringComparison.CurrentCultureIgnoreCase)
                    commLista.CommandText = sqlCount.Substring(0, iPos)
                    ' Runs on commLista itself, so the filter parameters already on the command
                    ' are reused by the count; its text is replaced by the page query below.
                    qtdTotal = db.ExecuteScalar(commLista)
                    ' Same nesting as PaginadaComContinua but without the extra row: page 2 with
                    ' 10 rows keeps RowNumb 11 to 20.
                    sqlComm = "SELECT PAG2.*, " & qtdTotal & " AS RowsCount " &
                              "FROM " &
                              "(SELECT PAG1.* " &
                                      "FROM (SELECT ORIG.*, ROWNUM AS RowNumb " &
                                            "FROM (" & sqlComm & ") ORIG) PAG1 " &
                                       "WHERE PAG1.RowNumb < " & nroPagina * qtdLinhas + 1 & ") PAG2 " &
                              "WHERE PAG2.RowNumb > " & (nroPagina - 1) * qtdLinhas
            End Select
        End If

        commLista.CommandText = sqlComm

        Return commLista
    End Function
    'Lista os registros conforme definido nos parametros, usando a ordenação da configuração da lista.
    Public Function Lista(edPesq As BaseED, propLista As IList(Of PropertyInfo), lstConfig As ListaConfig) As IList(Of T) Implements IPersist(Of T).Lista
        ' Uses the ordering stored in the list config; lstConfig must not be Nothing here.
        Return Lista(edPesq, propLista, lstConfig.PropOrdem, lstConfig)
    End Function
    'Lista os registros conforme definido nos parametros.
    Public Function Lista(edPesq As BaseED, propLista As IList(Of PropertyInfo), _
                   propOrdem As IList(Of PersistOrdem), Optional lstConfig As ListaConfig = Nothing) As IList(Of T) Implements IPersist(Of T).Lista
        ' Builds, pages and runs the listing, mapping each row into a new T. If a paged request
        ' returns no rows and the page is above 1, NroPagina is lowered and the query is repeated,
        ' so the caller's config ends on the last page that exists. Page count and continuation
        ' flag are set on the first returned item only.
        Dim nroPaginas As Integer
        Dim comm As IDbCommand
        Dim dr As IDataReader = Nothing
        Dim retLst As New List(Of T)
        Dim retGetLst As New T
        Dim canContinue As Boolean

        Try
            ' Each pass rebuilds the base command, because MontaPaginacao rewrites its text and
            ' the earlier page number is baked into it.
            Do
                canContinue = False
                'Obtém comando base para a lista
                comm = GetCommandLista(edPesq, propLista, propOrdem)
                'Retorna o comando alterado com SQL de paginação conforme parâmetros fornecidos
                comm = MontaPaginacao(comm, lstConfig)
                ' A reader from an earlier pass is closed before the next one is opened on the
                ' same database.
                If Not IsNothing(dr) AndAlso Not dr.IsClosed Then dr.Close()
                dr = db.ExecuteReader(comm)

                If dr.Read Then

                    'Retorno é obtido de acordo com a configurações atuais da lista
                    'Calcula quantidade de páginas
                    If lstConfig.TipoLista = TipoLista.PaginadaComTotal Then
                        ' Floating division rounded up: 45 rows with 10 per page gives 5 pages.
                        nroPaginas = Math.Ceiling(CInt(dr("RowsCount")) / lstConfig.QtdLinhas)
                    End If
                    '
                    'Se estiver tudo ok, lê os dados e transforma em objetos ED para retornar ao cliente
                    Do
                        ' Column names are the property aliases from GetCommandLista, so names are
                        ' matched directly and a column without a property raises MapeamentoED.
                        retLst.Add(DR2ED(dr, False, True))
                    Loop While dr.Read
                    '
                    'Seta as informações adicionais no primeiro registro de retorno
                    retGetLst = retLst(0)
                    ' Lists other than PaginadaComTotal leave NroPaginas at 0.
                    retGetLst.NroPaginas = nroPaginas
                    'Caso tenha excedido o limite, remove o ultimo registro e indica que o próximo existe.
                    If (lstConfig.TipoLista = TipoLista.TamanhoLimitado Or _
                        lstConfig.TipoLista = TipoLista.PaginadaComContinua) AndAlso _
                       retLst.Count = lstConfig.QtdLinhas + 1 Then
                        ' Only the extra row requested by MontaPaginacao is dropped; 11 rows for
                        ' QtdLinhas 10 become 10 with IndContinua set.
                        retLst.RemoveAt(retLst.Count - 1)
                        retGetLst.IndContinua = True
                    End If
                    '
                ElseIf ((lstConfig.TipoLista = TipoLista.PaginadaComTotal) Or _
                       (lstConfig.TipoLista = TipoLista.PaginadaComContinua)) AndAlso _
                       lstConfig.NroPagina > 1 Then
                    'Página solicitada não existe mais, tenta a página anterior.
                    lstConfig.NroPagina -= 1

                    ' Stops once page 1 is reached, returning an empty list when even that has no
                    ' rows.
                    canContinue = True
                End If
            Loop While canContinue

            Return retLst
        Catch ex As Data.SqlClient.SqlException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Data.OracleClient.OracleException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Exception
            Throw
        Finally
            ' Runs on every exit, including the Return inside the Try.
            If Not IsNothing(dr) AndAlso Not dr.IsClosed Then dr.Close()
            comm = Nothing
        End Try
    End Function
    'Lista os registros a partir do comando informado.
    'Retorna a lista como resultado do método.
    Public Function Lista(ByVal command As IDbCommand, Optional lstConfig As ListaConfig = Nothing) As IList(Of T) Implements IPersistBD(Of T).Lista
        ' Pages and runs a caller-supplied command with the same retry and flag rules as the other
        ' Lista overload, mapping columns by converted names without requiring a property for
        ' each.
        Dim dr As IDataReader = Nothing
        Dim nroPaginas As Integer
        Dim retLst As New List(Of T)
        Dim retGetLst As New T
        Dim canContinue As Boolean
        Dim sqlOriginal As String

        Try
            ' Kept so every pass starts from the unpaged text; MontaPaginacao overwrites
            ' CommandText on the same command object.
            sqlOriginal = command.CommandText
            Do
                canContinue = False

                If IsNothing(db) Then CriaDatabase()
                '
                command.CommandText = sqlOriginal
                ' lstConfig is passed ByRef, so when the caller passed Nothing it holds a default
                ' config from here on.
                command = MontaPaginacao(command, lstConfig)
                '
                If Not IsNothing(dr) AndAlso Not dr.IsClosed Then dr.Close()
                dr = db.ExecuteReader(command)
                '
                If dr.Read Then
                    '
                    'Retorno é obtido de acordo com a configurações atuais da lista
                    '
                    If lstConfig.TipoLista = TipoLista.PaginadaComTotal Then
                        nroPaginas = Math.Ceiling(CInt(dr("RowsCount")) / lstConfig.QtdLinhas)
                    End If
                    '
                    'Se estiver tudo ok, lê os dados e transforma em objetos ED para retornar ao cliente
                    Do
                        ' Paging columns RowNumb and RowsCount are skipped by DR2ED, so they need
                        ' no matching property.
                        retLst.Add(DR2ED(dr, True, False))
                    Loop While dr.Read
                    '
                    'Seta as informações adicionais no primeiro registro de retorno
                    '
                    retGetLst = retLst(0)
                    retGetLst.NroPaginas = nroPaginas
                    'Caso tenha excedido o limite, remove o ultimo registro e indica que o próximo existe.
                    If (lstConfig.TipoLista = TipoLista.TamanhoLimitado Or _
                        lstConfig.TipoLista = TipoLista.PaginadaComContinua) AndAlso _
                       retLst.Count = lstConfig.QtdLinhas + 1 Then
                        retLst.RemoveAt(retLst.Count - 1)
                        retGetLst.IndContinua = True
                    End If
                    '
                ElseIf ((lstConfig.TipoLista = TipoLista.PaginadaComTotal) Or _
                       (lstConfig.TipoLista = TipoLista.PaginadaComContinua)) AndAlso _
                       lstConfig.NroPagina > 1 Then
                    'Página solicitada não existe mais, tenta a página anterior.
                    lstConfig.NroPagina -= 1

                    canContinue = True
                End If
            Loop While canContinue

            Return retLst
        Catch ex As Data.SqlClient.SqlException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Data.OracleClient.OracleException
            Dim per As PersistBDException = PersistBDTrataExcecao.GetPersistBDException(ex, db)
            If Not IsNothing(per) Then
                Throw per
            Else
                Throw
            End If
        Catch ex As Exception
            Throw
        Finally
            If Not IsNothing(dr) AndAlso Not dr.IsClosed Then dr.Close()
        End Try
    End Function

    '================================================================================================================
    '   MÉTODOS PARA USO COM Stored Procedures
    Public Function GetCommandStoredProcedure(ByVal nomeSP As String, ByVal ed As BaseED) As IDbCommand Implements IPersistBD(Of T).GetCommandStoredProcedure
        ' Builds a stored procedure command with one input parameter per persisted, informed
        ' property of ed; properties holding defaults are not sent.
        If IsNothing(db) Then
            CriaDatabase()
        End If
        Dim comm As DbCommand = db.GetStoredProcCommand(nomeSP)
        Dim attsP() As Object
        Dim nParam As String
        Dim persistProprAtt As PersistProprAttribute
        Dim propr As PropertyInfo

        For Each propr In ed.GetType.GetProperties
            attsP = propr.GetCustomAttributes(GetType(PersistProprAttribute), True)
            If attsP.Length > 0 Then
                persistProprAtt = attsP(0)
            Else
                persistProprAtt = New PersistProprAttribute
            End If

            If persistProprAtt.Persiste AndAlso ValorInformado(propr, ed) Then
                ' The extra True argument is passed through to BuildParameterName for stored
                ' procedure parameter names.
                nParam = db.BuildParameterName(propr.Name, True)
                ' The parameter type is derived from the value by GetDbType, and the value is then
                ' set through the parameter collection by the same name.
                db.AddInParameter(comm, nParam, db.GetDbType(propr.GetValue(ed, Nothing)))
                comm.Parameters(nParam).Value = propr.GetValue(ed, Nothing)
            End If
        Next

        Return comm
    End Function

    '================================================================================================================
    '   MÉTODO RELACIONADOS AO TRATAMENTO DE EXCEÇÕES
    Public Sub TrataExcecaoBD(ByVal ex As Common.DbException) Implements IPersistBD(Of T).TrataExcecaoBD
        ' Always throws: a SQL Server or Oracle exception is translated when PersistBDTrataExcecao
        ' knows it, and any other exception is thrown unchanged.
        Dim pe As PersistBDException
        'Para SqlServer
        Dim sqlEx As SqlClient.SqlException = TryCast(ex, SqlClient.SqlException)
        ' TryCast yields Nothing for other types, so only one of the two provider blocks can
        ' apply.
        If Not IsNothing(sqlEx) Then
            pe = PersistBDTrataExcecao.GetPersistBDException(sqlEx, GetDatabase())
            If IsNothing(pe) Then
                Throw ex
            Else
                Throw pe
            End If
        End If
        'Para Oracle
        Dim oraEx As OracleClient.OracleException = TryCast(ex, OracleClient.OracleException)
        If Not IsNothing(oraEx) Then
            pe = PersistBDTrataExcecao.GetPersistBDException(oraEx, GetDatabase())
            If IsNothing(pe) Then
                Throw ex
            Else
                Throw pe
            End If
        End If
        'Outra exceção qq
        Throw ex
    End Sub

    '================================================================================================================
    '   MÉTODOS AUXILIARES PRIVATE
    Private Function GetPersistBDTabAtt() As PersistBDTabAttribute
        ' Falls back to a default attribute when T has none, so callers can read TrataCtr and
        ' IdentTabela without checks.
        Dim attc() As Object = GetType(T).GetCustomAttributes(GetType(PersistBDTabAttribute), True)
        If attc.Length > 0 Then
            Return attc(0)
        Else
            Return New PersistBDTabAttribute
        End If
    End Function

    ''' <summary>
    ''' Gives the table name from the IdentTabela of T's attribute, or derives it from the type
    ''' name. It runs from the nomeTabPrinc field initializer during construction, so it reads only
    ''' type metadata.
    ''' </summary>
    Private Function GetNomeTabelaPrinc() As String
        Dim persistBDTab As PersistBDTabAttribute = GetPersistBDTabAtt()
        If String.IsNullOrEmpty(persistBDTab.IdentTabela) Then
            ' Type names ending in ED lose that suffix and get the second namespace segment as a
            ' prefix: A.Vendas.ClienteED becomes VENDAS_CLIENTE.
            If GetType(T).Name.EndsWith("ED") Then
                '
                Dim nomepkg As String = ""
                Dim splitNameClass As String() = GetType(T).FullName.Split(".")

                ' With two segments or fewer there is no prefix; ClienteED in namespace A becomes
                ' CLIENTE.
                If splitNameClass.Length > 2 Then
                    nomepkg = splitNameClass(1).ToUpper & "_"
                End If

                Return nomepkg & GetType(T).Name.Substring(0, GetType(T).Name.Length - 2).ToUpper
                '
            Else
                ' Names without the ED suffix are used as they stand, case kept.
                Return GetType(T).Name
            End If
        Else
            Return persistBDTab.IdentTabela
        End If
    End Function
    Private Function GetNomeTabela(ByVal propr As PropertyInfo) As String
        Dim nomeTabela As String = ""
        Dim attsP() As Object = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
        Dim persistBDAtt As PersistBDColAttribute

        If attsP.Length > 0 Then
            persistBDAtt = attsP(0)
            ' Foreign key columns belong to the main table even when IdentTabelaRelac names the
            ' related table; that name only drives the JOIN.
            If Not persistBDAtt.IdentTabelaRelac.Equals("") AndAlso Not persistBDAtt.ChaveEstrangeira Then
                nomeTabela = persistBDAtt.IdentTabelaRelac
            End If
        End If

        'Se não possui um valor especificado, usa a tabela principal.
        If nomeTabela.Equals("") Then
            nomeTabela = nomeTabPrinc
        End If

        Return nomeTabela
    End Function
    ''' <summary>
    ''' Resolves the column name: IdentColunaRelac for non-foreign-key related columns, else
    ''' IdentColuna, else a name built by PersistBDUtil.MontaNomeCol from the property name.
    ''' </summary>
    Private Function GetNomeCampo(ByVal propr As PropertyInfo) As String
        Dim nomeCampo As String = ""
        Dim attsP() As Object = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
        Dim persistBDAtt As PersistBDColAttribute
        Dim trataNull As Boolean

        If attsP.Length > 0 Then
            persistBDAtt = attsP(0)
            If Not persistBDAtt.IdentColuna.Equals("") Then
                nomeCampo = persistBDAtt.IdentColuna
            End If
            ' For a foreign key, IdentColunaRelac names the column on the related table, used only
            ' in MontaJoins, so IdentColuna stays.
            If Not persistBDAtt.ChaveEstrangeira AndAlso Not persistBDAtt.IdentColunaRelac.Equals("") Then
                nomeCampo = persistBDAtt.IdentColunaRelac
            End If
            trataNull = persistBDAtt.TrataNull
        End If

        If nomeCampo.Equals("") Then
            If trataNull Then
                ' NotNull is tested first because such names also end in NULL; ValorNotNull drops
                ' 7 characters, ValorNull drops 4, both giving Valor.
                If propr.Name.ToUpper.EndsWith("NOTNULL") Then
                    nomeCampo = PersistBDUtil.MontaNomeCol(propr.Name.Substring(0, propr.Name.Length - 7))
                ElseIf propr.Name.ToUpper.EndsWith("NULL") Then
                    nomeCampo = PersistBDUtil.MontaNomeCol(propr.Name.Substring(0, propr.Name.Length - 4))
                Else
                    nomeCampo = PersistBDUtil.MontaNomeCol(propr.Name)
                End If
            Else
                nomeCampo = PersistBDUtil.MontaNomeCol(propr.Name)
            End If
        End If

        Return nomeCampo
    End Function
    ''' <summary>
    ''' Decides whether a property carries a value: Nothing for references and Nullable types, the
    ''' type's default for other value types.
    ''' </summary>
    Private Function ValorInformado(ByVal propr As PropertyInfo, ByVal ed As T) As Boolean
        If propr.PropertyType.IsValueType Then
            ' A Nullable without a value boxes to Nothing, so any boxed value, even 0, counts as
            ' informed.
            If propr.PropertyType.IsGenericType Then
                If IsNothing(propr.GetValue(ed, Nothing)) Then
                    Return False
                Else
                    Return True
                End If
            Else
                ' Late-bound comparison with Nothing matches the type's default, so 0, False or
                ' Date.MinValue count as not informed.
                If (propr.GetValue(ed, Nothing) = Nothing) Then
                    Return False
                Else
                    Return True
                End If
            End If
        Else
            If IsNothing(propr.GetValue(ed, Nothing)) Then
                Return False
            Else
                Return True
            End If
        End If
    End Function
    ''' <summary>
    ''' Builds an AND-joined filter from every persisted, informed property of edPesq, adding
    ''' parameters to comm and recording related tables in tabelasReferenciadas when that list
    ''' exists. Returns an empty string when no property is informed; callers decide whether that is
    ''' allowed.
    ''' </summary>
    Public Function MontaWherePesquisa(edPesq As BaseED, comm As DbCommand) As String Implements IPersistBD(Of T).MontaWherePesquisa
        Dim nomeCampo As String
        Dim nomeTabela As String
        Dim parametro As String
        Dim trataNull As Boolean
        Dim comparacao As String
        Dim sqlPesq As New StringBuilder
        Dim attsP() As Object
        Dim persistBDAtt As PersistBDColAttribute
        Dim persistProprAtt As PersistProprAttribute
        Dim propEd As PropertyInfo
        Dim dataOri As Date

        For Each propEd In edPesq.GetType.GetProperties()
            attsP = propEd.GetCustomAttributes(GetType(PersistProprAttribute), True)
            If attsP.Length > 0 Then
                persistProprAtt = attsP(0)
            Else
                persistProprAtt = New PersistProprAttribute
            End If

            ' Properties of edPesq's own type are scanned, so a search object of another BaseED
            ' type uses its own attributes with T's main table.
            If persistProprAtt.Persiste AndAlso ValorInformado(propEd, edPesq) Then
                'Obtém nome da tabela que contém o campo 
                nomeTabela = GetNomeTabela(propEd)
                'Obtém nome do campo no BD
                nomeCampo = GetNomeCampo(propEd)

                'Define comparação padrão como =
                comparacao = "="
                ' Without PersistBDColAttribute the comparison stays "=" and null handling is off.
                trataNull = False

                attsP = propEd.GetCustomAttributes(GetType(PersistBDColAttribute), True)
                If attsP.Length > 0 Then
                    persistBDAtt = attsP(0)
                    ' The attribute's Comparacao is mapped to operator text, e.g. "=", "LIKE" or
                    ' another operator written between column and parameter.
                    comparacao = OperadorComparacao.GetOperadorComparacao(persistBDAtt.Comparacao)
                    trataNull = persistBDAtt.TrataNull
                End If
                '
                If trataNull Then
                    'Caso campo possa armazenar null e o valor null tenha sido informado para consultar 
                    'registros com valor null no campo, monta comparação como 'campo is null'.
                    sqlPesq.Append(nomeTabela)
                    sqlPesq.Append(".")
                    sqlPesq.Append(nomeCampo)
                    ' The flag is read as Boolean; True with "=" filters IS NULL, any other
                    ' operator filters IS NOT NULL.
                    If propEd.GetValue(edPesq, Nothing) Then
                        If comparacao.Equals("=") Then
                            sqlPesq.Append(" IS NULL AND ")
                        Else
                            sqlPesq.Append(" IS NOT NULL AND ")
                        End If
                    End If
                Else
                    'Caso o campo não possa armazenar valor null ou o valor informado na consulta seja diferente de null,
                    'então utiliza comparação com parâmetros.
                    parametro = GetDatabase.BuildParameterName(propEd.Name)
                    If comparacao.Equals("LIKE") Then
                        ' LIKE on a date becomes a whole-day range: from midnight of the given day
                        ' up to, not including, midnight of the next, so the time part is ignored.
                        If Type.GetTypeCode(propEd.PropertyType) = TypeCode.DateTime Then
                            sqlPesq.Append(nomeTabela)
                            sqlPesq.Append(".")
                            sqlPesq.Append(nomeCampo)
                            sqlPesq.Append(" >= ")
                            sqlPesq.Append(parametro)

                            sqlPesq.Append(" AND ")

                            sqlPesq.Append(nomeTabela)
                            sqlPesq.Append(".")
                            sqlPesq.Append(nomeCampo)
                            sqlPesq.Append(" < ")
                            sqlPesq.Append(parametro & "Fim")

                            ' Two parameters are added: the base name for the start and the base
                            ' name plus Fim for the end.
                            dataOri = propEd.GetValue(edPesq, Nothing)
                            dataOri = New Date(dataOri.Year, dataOri.Month, dataOri.Day)
                            GetDatabase.AddInParameter(comm, parametro, DbType.DateTime, dataOri)
                            dataOri = dataOri.AddDays(1)
                            GetDatabase.AddInParameter(comm, parametro & "Fim", DbType.DateTime, dataOri)
                        Else
                            ' Both sides are upper-cased so the match ignores case; a value ana
                            ' becomes the pattern %ANA%.
                            sqlPesq.Append("UPPER(")
                            sqlPesq.Append(nomeTabela)
                            sqlPesq.Append(".")
                            sqlPesq.Append(nomeCampo)
                            sqlPesq.Append(") LIKE ")
                            sqlPesq.Append(parametro)

                            'Com isto permite em determinada classe de negócio passar para o ED o mesmo tipo que este esperar no valor.
                            GetDatabase.AddInParameter(comm, parametro, GetDatabase.GetDbType(propEd.GetValue(edPesq, Nothing)))
                            ' The parameter type comes from the original value, while the value
                            ' sent is the text pattern.
                            comm.Parameters(parametro).Value = "%" & propEd.GetValue(edPesq, Nothing).ToString.ToUpper & "%"
                        End If
                    Else
                        sqlPesq.Append(nomeTabela)
                        sqlPesq.Append(".")
                        sqlPesq.Append(nomeCampo)
                        sqlPesq.Append(" ")
                        sqlPesq.Append(comparacao)
                        sqlPesq.Append(" ")
                        sqlPesq.Append(parametro)
                        '
                        GetDatabase.AddInParameter(comm, parametro, GetDatabase.GetDbType(propEd.GetValue(edPesq, Nothing)), _
                                                   propEd.GetValue(edPesq, Nothing))
                    End If
                    sqlPesq.Append(" AND ")
                End If
                ' Tables only used in the filter still need a JOIN; the check on Nothing lets this
                ' method run outside the builders.
                If Not nomeTabela.Equals(nomeTabPrinc) AndAlso Not IsNothing(tabelasReferenciadas) AndAlso _
                   Not tabelasReferenciadas.Contains(nomeTabela.ToUpper) Then
                    tabelasReferenciadas.Add(nomeTabela.ToUpper)
                End If
            End If
        Next

        ' Removes the final " AND " of 5 characters.
        If sqlPesq.Length > 0 Then
            'Remove último AND
            sqlPesq.Remove(sqlPesq.Length - 5, 5)
        End If

        Return sqlPesq.ToString
    End Function
    ''' <summary>
    ''' Builds "main.key = parameter" for each primary key property of ed, joined by AND, adding the
    ''' parameters to comm. Every key property must be informed, and at least one must exist;
    ''' metodoOrigem only names the caller in the error text.
    ''' </summary>
    Private Function MontaWhereChavePrimaria(ed As BaseED, metodoOrigem As String, comm As DbCommand) As String
        Dim nomeCampo As String
        Dim nParam As String
        Dim sqlWhere As New StringBuilder
        Dim attsP() As Object
        Dim persistBDAtt As PersistBDColAttribute
        Dim propr As PropertyInfo
        '
        For Each propr In ed.GetType.GetProperties
            attsP = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
            If attsP.Length > 0 Then
                persistBDAtt = attsP(0)
                If persistBDAtt.ChavePrimaria Then
                    ' A key holding its type's default, such as 0, counts as missing, so rows with
                    ' such keys cannot be located here.
                    If ValorInformado(propr, ed) Then
                        nomeCampo = GetNomeCampo(propr)
                        sqlWhere.Append(nomeTabPrinc)
                        sqlWhere.Append(".")
                        sqlWhere.Append(nomeCampo)
                        sqlWhere.Append(" = ")
                        nParam = db.BuildParameterName(propr.Name)
                        sqlWhere.Append(nParam)
                        db.AddInParameter(comm, nParam, propr.GetValue(ed, Nothing))
                        sqlWhere.Append(" AND ")
                    Else
                        ' The exception carries the property name so callers can point to the
                        ' field.
                        Dim propl As New List(Of String)
                        propl.Add(propr.Name)
                        Throw New PersistBDException("Propriedade '" & propr.Name & _
                            "' referente à chave primária está com valor não informado no ED enviado ao método " &
                            metodoOrigem & ".", PersistBDExceptionType.CHPNaoEnc, propl, "")
                    End If
                End If
            End If
        Next
        '
        If sqlWhere.Length > 0 Then
            'Remove último AND
            sqlWhere.Remove(sqlWhere.Length - 5, 5)
        Else
            ' Raised when T declares no key property, before any SQL is run.
            Throw New PersistBDException("Método " & metodoOrigem & " exige que o ED passado como parâmetro tenha alguma propriedade " & _
                                         "identificada como chave primária.", PersistBDExceptionType.CHPNaoEnc, Nothing, "")
        End If
        '
        Return sqlWhere.ToString
    End Function
    ''' <summary>
    ''' Appends the CTR_DTH_ATU condition to the end of the command text; the text must already end
    ''' with a WHERE clause for the AND to be valid.
    ''' </summary>
    Private Function MontaCtrConcorrencia(ctrDthAtuOrig As Date, comm As IDbCommand) As IDbCommand
        Dim sqlCtrConc As New StringBuilder
        Dim nParam As String
        '
        sqlCtrConc.Append(" AND ")
        sqlCtrConc.Append(nomeTabPrinc)
        sqlCtrConc.Append(".CTR_DTH_ATU")
        ' Date.MinValue stands for a record never stamped, so the check requires NULL in the
        ' column.
        If ctrDthAtuOrig = Date.MinValue Then
            sqlCtrConc.Append(" IS NULL")
        Else
            sqlCtrConc.Append(" = ")
            nParam = db.BuildParameterName("CtrDthAtuOrig")
            sqlCtrConc.Append(nParam)
            db.AddInParameter(comm, nParam, ctrDthAtuOrig)
        End If
        '
        comm.CommandText = comm.CommandText & sqlCtrConc.ToString
        '
        Return comm
    End Function
    ''' <summary>
    ''' Reads the row's current CTR_DTH_ATU by primary key after an UPDATE or DELETE changed
    ''' nothing. A differing value raises AtualizacaoConcorrente; a missing row returns silently so
    ''' the caller reports not found.
    ''' </summary>
    Private Sub VerificaAtualizacaoConcorrente(ed As T, ctrDthAtuOrig As Date)
        Dim sqlSelAtz As New StringBuilder
        Dim comm As DbCommand
        Dim ctrDthAtuAtual As Date
        '
        'Verifica se mensagem de erro é referente à atualização concorrente.
        '
        'Guarda valor da propriedade CtrDthAtu usada para considerar que ainda não houve atualização (caso seja diferente de
        'MinValue e diferente do valor atual no banco, este momento que é apenas antes de tentar fazer o UPDATE).
        'Obs: O valor desta propriedade no ED será atualizado com a data/hora atual apenas antes da montagem e execução do comando Insert
        '     na base... o atributo é somente em função da propriedade estar anotada como usada para controle de atualizacao,
        '     ou seja, ela será verificada em caso de Update ou Delete e alterada apenas em caso de Insert.
        '
        comm = db.GetSqlStringCommand(".")
        ' Uses a new command so the failed statement's parameters are not reused.
        sqlSelAtz.Append("SELECT CTR_DTH_ATU FROM ")
        sqlSelAtz.Append(nomeTabPrinc)
        sqlSelAtz.Append(" WHERE ")
        sqlSelAtz.Append(MontaWhereChavePrimaria(ed, "VerificaAtualizacaoConcorrente", comm))

        comm.CommandText = sqlSelAtz.ToString
        Dim valor As Object
        Try
            valor = db.ExecuteScalar(comm)
            ' No row means the key matched nothing, which is not a concurrency case.
            If Not IsNothing(valor) Then
                ' A NULL column leaves ctrDthAtuAtual at Date.MinValue, matching an ED whose stamp
                ' is also MinValue.
                If Not IsDBNull(valor) Then
                    ctrDthAtuAtual = valor
                End If

                ' Equal values mean the row was not changed by someone else, so the caller's
                ' not-found error stands.
                If ctrDthAtuOrig <> ctrDthAtuAtual Then
                    Dim propl As New List(Of String)
                    propl.Add("CTR_DTH_ATU")
                    Throw New PersistBDException("Informação foi atualizada por outro usuário.",
                                                 PersistBDExceptionType.AtualizacaoConcorrente, propl, nomeTabPrinc)
                End If
            End If
        Catch excBD As PersistBDException
            ' Exceptions already in the domain form, including those from MontaWhereChavePrimaria,
            ' pass through unwrapped.
            Throw
        Catch ex As Exception
            ' Any other failure is wrapped with the original as inner exception and the main table
            ' name.
            Throw New PersistBDException("Erro na consulta relativa ao controle de concorrência.", ex, PersistBDExceptionType.ErroInternoTrataExcecao, Nothing, nomeTabPrinc)
        Finally
            comm = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Builds one JOIN per related table listed in tabelasReferenciadas, from the foreign key
    ''' properties of T. Several foreign keys to the same table are merged into one ON clause with
    ''' AND. The JOIN type comes from the first property seen for that table.
    ''' </summary>
    Private Function MontaJoins() As String
        Dim tabelaRel As String, colTabPrinc As String, colTabRel As String
        Dim sqlJoin As StringBuilder, sqlJoins As New StringBuilder()
        Dim joinsPorTabs As New Dictionary(Of String, StringBuilder)
        Dim attsP() As Object
        Dim persistBDAtt As PersistBDColAttribute
        Dim propr As PropertyInfo
        '
        'Essse método cria uma lista que será processada com as seguintes regras:
        '1. Coluna da tabela principal com FK para tabela relacionada
        '2. Coluna na tabela relacionada deverá exist como PK
        '
        'Com isto monta um SQL válido.
        'A forma de tratar os relacionamentos é a seguinte:
        '1. É possível utilizar o relacionamento implícito.  Nesta caso é do lado esquerdo os campos da tabela principal 
        '    que estão com a FK.  No lado direito tabela e campo associados.
        '2. Se o modelo de dados não possibilitar isto, então é necessário utilizar um relacionamento forçado.  Nele é
        '    possível forçar a ligação do dado.
        '
        For Each propr In GetType(T).GetProperties
            ' The scan uses T's properties even when the filter came from another BaseED type.
            attsP = propr.GetCustomAttributes(GetType(PersistBDColAttribute), True)
            If attsP.Length > 0 Then
                persistBDAtt = attsP(0)
                If persistBDAtt.ChaveEstrangeira Then
                    tabelaRel = persistBDAtt.IdentTabelaRelac
                    ' tabelasReferenciadas must be set here; builders create it before and clear
                    ' it after this call.
                    If Not tabelaRel.Equals(nomeTabPrinc) AndAlso tabelasReferenciadas.Contains(tabelaRel.ToUpper) Then
                        ' Without explicit names both sides default to the same name from
                        ' MontaNomeCol, e.g. ID_CLIENTE=ID_CLIENTE on both tables.
                        If persistBDAtt.IdentColuna.Equals("") Then
                            colTabPrinc = PersistBDUtil.MontaNomeCol(propr.Name)
                        Else
                            colTabPrinc = persistBDAtt.IdentColuna
                        End If
                        If persistBDAtt.IdentColunaRelac.Equals("") Then
                            colTabRel = PersistBDUtil.MontaNomeCol(propr.Name)
                        Else
                            colTabRel = persistBDAtt.IdentColunaRelac
                        End If
                        ' Two foreign keys to one table give "ON A.X=B.X AND A.Y=B.Y" instead of
                        ' joining the table twice.
                        If joinsPorTabs.ContainsKey(tabelaRel.ToUpper) Then
                            sqlJoin = joinsPorTabs(tabelaRel.ToUpper)
                            sqlJoin.Append(" AND ")
                        Else
                            sqlJoin = New StringBuilder()
                            joinsPorTabs.Add(tabelaRel.ToUpper, sqlJoin)
                            ' Any TipoJoin other than LEFT or RIGHT gives INNER JOIN.
                            If persistBDAtt.TipoJoin = TipoJoin.LEFT Then
                                sqlJoin.Append("LEFT JOIN ")
                            ElseIf persistBDAtt.TipoJoin = TipoJoin.RIGHT Then
                                sqlJoin.Append("RIGHT JOIN ")
                            Else
                                sqlJoin.Append("INNER JOIN ")
                            End If
                            sqlJoin.Append(tabelaRel)
                            sqlJoin.Append(" ON ")
                        End If
                        sqlJoin.Append(nomeTabPrinc)
                        sqlJoin.Append(".")
                        sqlJoin.Append(colTabPrinc)
                        sqlJoin.Append("=")
                        sqlJoin.Append(tabelaRel)
                        sqlJoin.Append(".")
                        sqlJoin.Append(colTabRel)
                    End If
                End If
            End If
        Next
        '
        For Each sqlJoin In joinsPorTabs.Values
            ' Each JOIN is preceded by a space so the result can follow the main table name
            ' directly.
            sqlJoins.Append(" ")
            sqlJoins.Append(sqlJoin.ToString)
        Next
        '
        Return sqlJoins.ToString
    End Function

    ''' <summary>
    ''' Creates a new T and copies each column of the current row into a property. converteNomes
    ''' chooses name conversion through PersistBDUtil.BuscaPropriedade instead of direct
    ''' case-insensitive lookup; exigeCorrespondencia makes an unmatched column an error instead of
    ''' being skipped.
    ''' </summary>
    Private Function DR2ED(dr As IDataReader, converteNomes As Boolean, exigeCorrespondencia As Boolean) As T
        Dim ed As New T
        Dim prope As PropertyInfo
        Dim propl As List(Of String)
        Dim j As Integer

        For j = 0 To dr.FieldCount - 1
            'Se colunas do retorno forem de tabelas relacionadas ao T, então já foram relacionadas no próprio T no momento da carga. 
            'Deve existir propriedade em T para receber valores com mesmo nome da coluna em ED.
            '
            'Ignora as colunas de controle da paginação (ROWSCOUNT e ROWNUMB).
            If dr.GetName(j).ToUpper <> "ROWSCOUNT" And dr.GetName(j).ToUpper <> "ROWNUMB" Then
                'Obtem propriedade do ED associado para setar o valor passado.
                If converteNomes Then
                    ' exigeCorrespondencia is passed on, so BuscaPropriedade receives the same
                    ' strictness setting.
                    prope = PersistBDUtil.BuscaPropriedade(Of T)(dr.GetName(j), exigeCorrespondencia)
                Else
                    ' Direct lookup ignores case, so the aliases written by GetCommandLista match
                    ' their properties.
                    prope = ed.GetType.GetProperty(dr.GetName(j), BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public)
                End If
                '
                If IsNothing(prope) Then
                    ' The exception lists the column name so the mismatch can be located.
                    If exigeCorrespondencia Then
                        propl = New List(Of String)
                        propl.Add(dr.GetName(j))
                        Throw New PersistBDException("Não foi possível encontrar propriedade correspondente ao nome de campo '" & dr.GetName(j) &
                                                     "' no ED '" & ed.GetType.Name & "'.", PersistBDExceptionType.MapeamentoED, propl, "")
                    End If
                Else
                    ' Value conversion, including DBNull, is left to SetaValorProp.
                    PersistBDUtil.SetaValorProp(ed, prope, dr.GetValue(j))
                End If
            End If
        Next
        '
        Return ed
    End Function

End Class
End Namespace
