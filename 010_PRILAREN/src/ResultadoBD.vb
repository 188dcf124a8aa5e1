''' <summary>
''' Reads the GPNRESULTOPER table through pMDB into ResultadoED objects. Lista loops until EOF,
''' copying descricao and codigo from each row into a new ResultadoED. Consulta concatenates the
''' integer code into the query, so code 5 gives " SELECT * FROM GPNRESULTOPER WHERE codigo = 5". It
''' then copies those two fields from the row the new recordset is on. Both methods rethrow errors
''' wrapped with the same message and keep the original as InnerException.
''' </summary>
Public Class ResultadoBD

    Public Function Lista() As List(Of ResultadoED)
        Dim listaResult As New List(Of ResultadoED)
        Dim MeuResultado As ResultadoED

        Dim SqlResult As String = "SELECT * FROM GPNRESULTOPER"
        Dim rsResultado As ObveTra.PRRecordSet

        Try
            rsResultado = pMDB.OpenPRRecordSet(SqlResult, ObveTra.prTipoPRRecordset.prRSTypeDynamic)

            While Not rsResultado.EOF
                MeuResultado = New ResultadoED()
                MeuResultado.Descricao = rsResultado.Fields("descricao").Value
                MeuResultado.codigo = rsResultado.Fields("codigo").Value
                listaResult.Add(MeuResultado)
                rsResultado.MoveNext()
            End While

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        Finally

            If rsResultado IsNot Nothing Then
                rsResultado.CloseRSet()
            End If

        End Try

        Return listaResult
    End Function

    Public Function Consulta(intCodigo As Integer) As ResultadoED
        Dim MeuResultado As New ResultadoED
        Dim SqlResult As String

        SqlResult = " SELECT * FROM GPNRESULTOPER WHERE codigo = " & intCodigo

        Dim rsResultado As ObveTra.PRRecordSet
        Try

            rsResultado = pMDB.OpenPRRecordSet(SqlResult, ObveTra.prTipoPRRecordset.prRSTypeDynamic)
            MeuResultado.codigo = rsResultado.Fields("codigo").Value
            MeuResultado.Descricao = rsResultado.Fields("descricao").Value

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        Finally

            ' Runs after success and after failure, closing the recordset whenever it was opened.
            If rsResultado IsNot Nothing Then
                rsResultado.CloseRSet()
            End If

        End Try

        Return MeuResultado
    End Function
End Class
