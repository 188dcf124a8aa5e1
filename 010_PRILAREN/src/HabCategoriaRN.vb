''' <summary>
''' Exposes the two category listings of HabCategoriaBD, creating a new HabCategoriaBD on every call
''' and returning its list unchanged. The empty list created first is replaced by that result, and
''' failures are rethrown wrapped with the same message.
''' </summary>
Public Class HabCategoriaRN

    Public Function ListarCategoriasQuatroRodas() As List(Of HabCategoriaED)

        Dim olstCategorias As New List(Of HabCategoriaED)

        Try
            olstCategorias = (New HabCategoriaBD).ListarQuatroRodas()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

        Return olstCategorias

    End Function

    Public Function ListarCategoriasDuasRodas() As List(Of HabCategoriaED)

        Dim olstCategorias As New List(Of HabCategoriaED)

        Try
            olstCategorias = (New HabCategoriaBD).ListarDuasRodas()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

        Return olstCategorias

    End Function

End Class
