' Reads the HABCATEGORIA table through goGeral.MDB. For each of the two listing functions, each
' row becomes a HabCategoriaED. Both listings follow one pattern: build a fixed query, open a
' dynamic PRRecordSet and move to the first row. They then copy four columns per row until EOF and
' close the recordset in Finally. Errors are rethrown wrapped with the same message.
Imports PRILAREN.Modulo
Imports ObveTra
Public Class HabCategoriaBD

    ''' <summary>
    ''' Opens every HABCATEGORIA row and steps through to EOF without reading any field or returning
    ''' anything.
    ''' </summary>
    Public Sub baca()

        Dim oRst As PRRecordSet = Nothing

        Try

            Dim sSQL As String = ""
            Dim sAux As String

            sAux = " where "

            sSQL = "Select * from HABCATEGORIA"

            oRst = goGeral.MDB.OpenPRRecordSet(sSQL, prTipoPRRecordset.prRSTypeDynamic)

            oRst.MoveFirst()

            Do While Not oRst.EOF

                oRst.MoveNext()

            Loop

        Catch ex As Exception

            ' Keeps the original message and passes the caught exception as InnerException, so the
            ' caller still sees the first failure.
            Throw New Exception(ex.Message, ex)
        Finally
            If oRst IsNot Nothing Then oRst.CloseRSet()
        End Try

    End Sub

    ''' <summary>
    ''' Returns categories with tipo 1 and situacao 0. Because the filter fixes tipo, the ORDER BY
    ''' sorts by nivel alone.
    ''' </summary>
    Public Function ListarDuasRodas() As List(Of HabCategoriaED)

        Dim oLista As New List(Of HabCategoriaED)
        Dim oRst As PRRecordSet = Nothing

        Try

            Dim oEntidade As HabCategoriaED

            Dim sSQL As String = ""

            sSQL = "SELECT CategCTB, Tipo, Situacao, Nivel FROM habcategoria WHERE tipo = 1 AND situacao = 0 ORDER BY tipo, nivel"

            oRst = goGeral.MDB.OpenPRRecordSet(sSQL, prTipoPRRecordset.prRSTypeDynamic)
            oRst.MoveFirst()

            While Not oRst.EOF

                oEntidade = New HabCategoriaED

                ' The CategCTB column goes into Categoria. The other three columns go into
                ' properties of the same name.
                oEntidade.Categoria = oRst.Fields("CategCTB").Value
                oEntidade.Tipo = oRst.Fields("Tipo").Value
                oEntidade.Situacao = oRst.Fields("Situacao").Value
                oEntidade.Nivel = oRst.Fields("Nivel").Value

                oLista.Add(oEntidade)

                oRst.MoveNext()

            End While

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        Finally

            If oRst IsNot Nothing Then
                oRst.CloseRSet()
            End If

        End Try

        Return oLista

    End Function

    ''' <summary>
    ''' Identical to ListarDuasRodas except that the filter is tipo = 2.
    ''' </summary>
    Public Function ListarQuatroRodas() As List(Of HabCategoriaED)

        Dim oLista As New List(Of HabCategoriaED)
        Dim oRst As PRRecordSet = Nothing

        Try

            Dim oEntidade As HabCategoriaED

            Dim sSQL As String = ""
            sSQL = "SELECT CategCTB, Tipo, Situacao, Nivel FROM habcategoria WHERE tipo = 2 AND situacao = 0 ORDER BY tipo, nivel"

            oRst = goGeral.MDB.OpenPRRecordSet(sSQL, prTipoPRRecordset.prRSTypeDynamic)
            oRst.MoveFirst()

            While Not oRst.EOF

                oEntidade = New HabCategoriaED

                oEntidade.Categoria = oRst.Fields("CategCTB").Value
                oEntidade.Tipo = oRst.Fields("Tipo").Value
                oEntidade.Situacao = oRst.Fields("Situacao").Value
                oEntidade.Nivel = oRst.Fields("Nivel").Value

                oLista.Add(oEntidade)

                oRst.MoveNext()

            End While

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        Finally

            If oRst IsNot Nothing Then
                oRst.CloseRSet()
            End If

        End Try

        Return oLista

    End Function

End Class
