' Lists INFRACOES rows as InfracaoED objects, choosing either the rows whose codigo is in a
' comma-separated list or the rows whose codigo is not. ListaDisponiveis and ListaAssociadas only
' pick the mode and delegate to the private Lista. Lista builds the WHERE clause, runs it through
' goGeral.MDB and copies Codigo, Abrev and Amp_Legal from each row.
Imports PRILAREN.Modulo
Imports ObveTra
Public Class InfracaoBD


    Public Function ListaDisponiveis(ByVal sParametro As String, ByVal sAmpLegal As String) As List(Of InfracaoED)

        Try

            Return Lista(sParametro, False, sAmpLegal)

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Function

    Public Function ListaAssociadas(ByVal sParametro As String) As List(Of InfracaoED)

        Try

            Return Lista(sParametro, True)

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Function

    Private Function Lista(ByVal sParametro As String, ByVal bAssociadaos As Boolean, Optional ByVal sAmpLegal As String = "") As List(Of InfracaoED)

        Dim maColInfracao As New List(Of InfracaoED)

        Try

            Dim oEntidade As InfracaoED
            Dim oRst As PRRecordSet
            Dim sSQL As String
            Dim sAux As String

            sSQL = ""
            ' sAux holds " where " until the first condition is added, then " and ", so the
            ' legal-basis filter joins correctly whether or not a code filter came before it.
            sAux = " where "
            sSQL = "Select Codigo, Abrev, Amp_Legal from INFRACOES"
            If sParametro <> "" Then

                ' Example: sParametro "3,7", bAssociadaos False and sAmpLegal "Art" give "... from
                ' INFRACOES where codigo not in(3,7) and Amp_Legal like '*Art*'".
                sSQL = sSQL + sAux + "codigo" + IIf(bAssociadaos, "", " not") + " in(" + sParametro + ")"
                sAux = " and "

            ElseIf sParametro = "" And bAssociadaos Then

                ' An empty code list in associated mode returns an empty list without a query. In
                ' available mode an empty list just adds no codigo filter.
                Return maColInfracao

            End If

            If Not sAmpLegal = "" Then

                ' Doubling single quotes keeps the text inside the SQL literal. Asterisks are
                ' placed on both sides of it.
                sSQL = sSQL + sAux + "Amp_Legal like '*" + sAmpLegal.Replace("'", "''") + "*'"

            End If

            oRst = goGeral.MDB.OpenPRRecordSet(sSQL, prTipoPRRecordset.prRSTypeDynamic)

            Try

            oRst.MoveFirst()

            While Not oRst.EOF

                oEntidade = New InfracaoED

                oEntidade.Codigo = oRst.Fields("Codigo").Value
                oEntidade.Abrev = oRst.Fields("Abrev").Value
                oEntidade.AmparoLegal = oRst.Fields("Amp_Legal").Value

                maColInfracao.Add(oEntidade)

                oRst.MoveNext()

            End While

            Finally

                ' This inner Finally closes the opened recordset even when reading a row fails.
                oRst.CloseRSet()

            End Try

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

        Return maColInfracao

    End Function

End Class
