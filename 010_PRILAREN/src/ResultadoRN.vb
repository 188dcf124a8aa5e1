''' <summary>
''' Passes reads of result records through to ResultadoBD, creating a new one per call. Lista
''' converts the returned list to an array. Consulta stores the code in a new ResultadoED and passes
''' it straight back out, then returns the object that ResultadoBD built instead.
''' </summary>
Public Class ResultadoRN

    Public Function Lista() As ResultadoED()
        Dim objRN As New ResultadoBD()
        Dim ListaResult As New List(Of ResultadoED)

        Try
            ListaResult = objRN.Lista()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

        Return ListaResult.ToArray()
    End Function

    Public Function Consulta(codigo As Integer) As ResultadoED
        Dim objRN As New ResultadoBD()
        Dim obj As New ResultadoED()
        obj.codigo = codigo
        Try
            obj = objRN.Consulta(obj.codigo)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
        Return obj
    End Function
End Class
