Namespace Vendas

    ' No PersistBDTab: the table is named from the namespace's second part and the class name.
    Public Class PedidoED
        Inherits BaseED
        <PersistBDCol(ChavePrimaria:=True, IdentSequence:="SEQ_PEDIDO")>
        Public Property NroPedido As Long
        ''' <summary>
        ''' With no attribute, the column name comes from the Pascal-case name split by underscores:
        ''' ValorTotal becomes VALOR_TOTAL.
        ''' </summary>
        Public Property ValorTotal As Decimal
        ''' <summary>
        ''' This relation to CLIENTE.COD_CLIENTE is what produces the INNER JOIN in the list query.
        ''' </summary>
        <PersistBDCol(ChaveEstrangeira:=True, IdentTabelaRelac:="CLIENTE", IdentColunaRelac:="COD_CLIENTE")>
        Public Property CodCliente As Integer
        ''' <summary>
        ''' This is no column of the table itself. It is read as CLIENTE.NOME through the join, so
        ''' it stays out of INSERT and UPDATE. Contem turns its filter into an upper-cased LIKE.
        ''' </summary>
        <PersistBDCol(IdentTabelaRelac:="CLIENTE", IdentColunaRelac:="NOME", Comparacao:=Util.OperadoresComparacao.Contem)>
        Public Property NomeCliente As String
        ''' <summary>
        ''' When True, the column named without "Null", DT_BAIXA, is set to NULL in UPDATE and
        ''' filtered with IS NULL in SELECT. The flag itself is never a column.
        ''' </summary>
        <PersistBDCol(TrataNull:=True)>
        Public Property DtBaixaNull As Boolean
    End Class

End Namespace

''' <summary>
''' The SQL that PersistBD writes from the attributes, in the SQL Server and Oracle dialects
''' (commands are only built here; no server is reached).
''' </summary>
Public Class PersistSqlTests
    ''' <summary>
    ''' SQL Server dialect: parameters are prefixed with @.
    ''' </summary>
    Private Function Sql() As PersistBD(Of Vendas.PedidoED)
        Return New PersistBD(Of Vendas.PedidoED)("Server=srv;Database=bd;User Id=u;Password=p", TipoBDProvider.SqlClient)
    End Function

    ''' <summary>
    ''' Oracle dialect: parameters are prefixed with a colon, and the key comes from the sequence.
    ''' </summary>
    Private Function Oracle() As PersistBD(Of Vendas.PedidoED)
        Return New PersistBD(Of Vendas.PedidoED)("Data Source=srv;User Id=u;Password=p", TipoBDProvider.OracleClient)
    End Function

    Private Function Pedido() As Vendas.PedidoED
        ' DtBaixaNull is left False here, so DT_BAIXA stays out of the INSERT.
        Return New Vendas.PedidoED With {.NroPedido = 7, .ValorTotal = 12.5D, .CodCliente = 3, .NomeCliente = "silva"}
    End Function

    <Fact>
    Public Sub InsertUpdateESelectSaemDosAtributos()
        ' CTR_DTH_INC is appended to the columns as the insert timestamp, bound like the other
        ' values.
        Dim ins = Sql().GetCommandInclui(Pedido())
        Assert.Equal("INSERT INTO TESTS_PEDIDO (NRO_PEDIDO, VALOR_TOTAL, COD_CLIENTE, CTR_DTH_INC) VALUES (@NroPedido, @ValorTotal, @CodCliente, @CtrDthInc)", ins.CommandText)
        Assert.Equal(12.5D, CType(ins.Parameters("@ValorTotal"), Data.IDataParameter).Value)

        Dim ped = Pedido()
        ped.DtBaixaNull = True
        ' The key moves to the WHERE clause and the write is guarded by CTR_DTH_ATU. A fresh
        ' object has none, so the guard reads IS NULL.
        Assert.Equal("UPDATE TESTS_PEDIDO SET VALOR_TOTAL = @ValorTotal, COD_CLIENTE = @CodCliente, DT_BAIXA = NULL, CTR_DTH_ATU = @CtrDthAtu WHERE TESTS_PEDIDO.NRO_PEDIDO = @NroPedido AND TESTS_PEDIDO.CTR_DTH_ATU IS NULL",
                     Sql().GetCommandAltera(ped).CommandText)

        Dim pesq As New Vendas.PedidoED With {.NomeCliente = "silva", .DtBaixaNull = True}
        ' Only the two listed properties are selected; NomeCliente's relation is what brings in
        ' the join.
        Dim lst = Sql().GetCommandLista(pesq, {GetType(Vendas.PedidoED).GetProperty("NroPedido"), GetType(Vendas.PedidoED).GetProperty("NomeCliente")},
                                        {New PersistOrdem(GetType(Vendas.PedidoED).GetProperty("NroPedido"), Util.Ordenacao.Descendente)})
        ' Properties left at their defaults (NroPedido 0, CodCliente 0) add no condition. Only
        ' NomeCliente and the null flag filter.
        Assert.Equal("SELECT TESTS_PEDIDO.NRO_PEDIDO AS NroPedido, CLIENTE.NOME AS NomeCliente FROM TESTS_PEDIDO INNER JOIN CLIENTE ON TESTS_PEDIDO.COD_CLIENTE=CLIENTE.COD_CLIENTE WHERE UPPER(CLIENTE.NOME) LIKE @NomeCliente AND TESTS_PEDIDO.DT_BAIXA IS NULL ORDER BY TESTS_PEDIDO.NRO_PEDIDO DESC",
                     lst.CommandText)
        ' The value is upper-cased and wrapped in %, matching the UPPER applied to the column.
        Assert.Equal("%SILVA%", CType(lst.Parameters("@NomeCliente"), Data.IDataParameter).Value)
    End Sub

    <Fact>
    Public Sub OracleUsaSequenceEParametrosComDoisPontos()
        Assert.Equal("INSERT INTO TESTS_PEDIDO (NRO_PEDIDO, VALOR_TOTAL, COD_CLIENTE, CTR_DTH_INC) VALUES (SEQ_PEDIDO.NEXTVAL, :ValorTotal, :CodCliente, :CtrDthInc)",
                     Oracle().GetCommandInclui(Pedido()).CommandText)
    End Sub

    <Fact>
    Public Sub APaginacaoSegueODialeto()
        Dim props = {GetType(Vendas.PedidoED).GetProperty("NroPedido")}
        Dim ordem = {New PersistOrdem(GetType(Vendas.PedidoED).GetProperty("NroPedido"))}
        ' Page 3 of 20 gives (3-1)*20 = 40 as the lower bound and 40+20+2 = 62 as the upper. That
        ' selects rows 41 to 61, one more than a page.
        Dim cfg As New ListaConfig(TipoLista.PaginadaComContinua, 20, 3)

        Dim persistSql = Sql()
        ' ROW_NUMBER takes over the list's ORDER BY, so the inner query carries no ORDER BY of its
        ' own.
        Assert.Equal("SELECT * FROM (SELECT TESTS_PEDIDO.NRO_PEDIDO AS NroPedido, ROW_NUMBER() OVER (ORDER BY TESTS_PEDIDO.NRO_PEDIDO ASC) AS RowNumb  FROM TESTS_PEDIDO ) AS PAG WHERE PAG.RowNumb > 40 AND PAG.RowNumb < 62",
                     persistSql.MontaPaginacao(persistSql.GetCommandLista(New Vendas.PedidoED, props, ordem), cfg).CommandText)

        Dim persistOra = Oracle()
        ' A limit of 20 yields ROWNUM < 22, at most 21 rows, again one more than the limit.
        Assert.Equal("SELECT ORIG.* FROM (SELECT TESTS_PEDIDO.NRO_PEDIDO AS NroPedido FROM TESTS_PEDIDO ORDER BY TESTS_PEDIDO.NRO_PEDIDO ASC) ORIG WHERE ROWNUM < 22",
                     persistOra.MontaPaginacao(persistOra.GetCommandLista(New Vendas.PedidoED, props, ordem), New ListaConfig(TipoLista.TamanhoLimitado, 20)).CommandText)

        ' With no ordering, ROW_NUMBER has nothing to order by, and MontaPaginacao refuses with
        ' ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() persistSql.MontaPaginacao(persistSql.GetCommandLista(New Vendas.PedidoED, props, New PersistOrdem() {}), cfg))
    End Sub

End Class
