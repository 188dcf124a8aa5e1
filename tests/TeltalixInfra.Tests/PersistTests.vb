Namespace Cadastro

    <PersistBDTab(IdentTabela:="TESTE_CLIENTE")>
    Public Class ClienteED
        Inherits BaseED
        <PersistBDCol(ChavePrimaria:=True)>
        Public Property CodCliente As Integer
        Public Property NomeCliente As String
        <PersistBDCol(Comparacao:=Util.OperadoresComparacao.Contem)>
        Public Property Cidade As String
    End Class

End Namespace

''' <summary>
''' Persist against the PostgreSQL database named "gid" in App.config (.ci/run starts it). The
''' provider is neither SqlClient nor Oracle, so the plain SQL path runs.
''' </summary>
Public Class PersistTests

    <Fact>
    Public Sub IncluiConsultaAlteraListaEExcluiNoBanco()
        ' The database handle is used directly for the DDL, which the persistence layer does not
        ' issue.
        Dim persist As IPersistBD(Of Cadastro.ClienteED) = PersistFactory.CreatePersist(Of Cadastro.ClienteED)()
        Dim db As IDatabase = persist.GetDatabase()
        ' Dropping first lets the test run again on a database left over from an earlier run.
        db.ExecuteNonQuery(db.GetSqlStringCommand("DROP TABLE IF EXISTS TESTE_CLIENTE"))
        ' The column names follow the mapping (NomeCliente becomes NOME_CLIENTE), plus the two
        ' control timestamps.
        db.ExecuteNonQuery(db.GetSqlStringCommand("CREATE TABLE TESTE_CLIENTE (COD_CLIENTE INTEGER PRIMARY KEY, NOME_CLIENTE VARCHAR(60) NOT NULL, CIDADE VARCHAR(60), CTR_DTH_INC TIMESTAMP, CTR_DTH_ATU TIMESTAMP)"))

        persist.Inclui(New Cadastro.ClienteED With {.CodCliente = 1, .NomeCliente = "Ana", .Cidade = "Campinas"})
        persist.Inclui(New Cadastro.ClienteED With {.CodCliente = 2, .NomeCliente = "Rui", .Cidade = "Santos"})

        Dim lido = persist.ConsultaSimples(New Cadastro.ClienteED With {.CodCliente = 1})
        Assert.Equal("Ana", lido.NomeCliente)
        ' Inclui fills CtrDthInc, so it must be read back set.
        Assert.NotEqual(Date.MinValue, lido.CtrDthInc)

        ' This copy is read while CTR_DTH_ATU still holds its first value.
        Dim outraCopia = persist.ConsultaSimples(New Cadastro.ClienteED With {.CodCliente = 1})
        lido.Cidade = "Sorocaba"
        ' Altera stamps a new CTR_DTH_ATU. outraCopia keeps the old one, so its UPDATE matches no
        ' row.
        persist.Altera(lido)
        Dim alterado = persist.ConsultaSimples(New Cadastro.ClienteED With {.CodCliente = 1})
        Assert.Equal("Sorocaba", alterado.Cidade)
        ' The other copy was read before the change: the optimistic lock refuses it.
        outraCopia.Cidade = "Itu"
        Dim ex = Assert.Throws(Of PersistBDException)(Sub() persist.Altera(outraCopia))
        Assert.Equal(PersistBDExceptionType.AtualizacaoConcorrente, ex.TipoErro)

        Dim props = {GetType(Cadastro.ClienteED).GetProperty("CodCliente"), GetType(Cadastro.ClienteED).GetProperty("NomeCliente")}
        ' Contem lets "oroc" match "Sorocaba" anywhere in the value; an empty ordering list is
        ' accepted here.
        Dim lista = persist.Lista(New Cadastro.ClienteED With {.Cidade = "oroc"}, props, New List(Of PersistOrdem))
        Assert.Equal("Ana", Assert.Single(lista).NomeCliente)
        ' A blank entity filters nothing, so both rows are counted.
        Assert.Equal(2L, persist.Conta(New Cadastro.ClienteED))

        ' Exclui returns the number of rows affected.
        Assert.Equal(1L, persist.Exclui(alterado))
        Assert.Equal(1L, persist.Conta(New Cadastro.ClienteED))
    End Sub

End Class
