''' <summary>
''' Turns a list of InfracaoED into a comma-separated code string and passes it to InfracaoBD.
''' ListaAssociadas gets the infractions whose codes are in that string, and ListaDisponiveis gets
''' those whose codes are not. MontaParametro appends each Codigo and a comma, then drops the last
''' character: codes 3, 7 and 12 give "3,7,12," and then "3,7,12". An empty input gives an empty
''' string, which InfracaoBD treats as no filter or as an empty result, depending on the mode.
''' </summary>
Public Class InfracaoRN


    Public Function ListaDisponiveis(lstInfracaoED As List(Of InfracaoED), ByVal sAmplegal As String) As List(Of InfracaoED)

        Dim oLista As New List(Of InfracaoED)

        Try

            oLista = (New InfracaoBD).ListaDisponiveis(MontaParametro(lstInfracaoED), sAmplegal)

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

        Return oLista

    End Function

    Public Function ListaAssociadas(lstInfracaoED As List(Of InfracaoED)) As List(Of InfracaoED)

        Dim oLista As New List(Of InfracaoED)

        Try

            oLista = (New InfracaoBD).ListaAssociadas(MontaParametro(lstInfracaoED))

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

        Return oLista

    End Function

    Private Function MontaParametro(lstInfracaoED As List(Of InfracaoED))

        Try

            Dim sParam As String = ""
            Dim oInfracaoED As InfracaoED

            For Each oInfracaoED In lstInfracaoED

                sParam &= oInfracaoED.Codigo & ","

            Next

            If sParam.Length > 0 Then sParam = sParam.Substring(0, sParam.Length - 1)

            Return sParam

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Function

End Class
