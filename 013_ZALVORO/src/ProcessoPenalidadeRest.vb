''' <summary>
''' Fetches a single penalty process by filling codProcessoPenalidade and codIndiv into the fixed
''' query URL with String.Format, downloading the JSON through CGpnGen's client, deserializing it
''' into ListaProcessoPenalidade and returning its first entry. An empty list makes lista(0) throw.
''' </summary>
Public Class ProcessoPenalidadeRest

    Private Shared baseUrl As String = "http://localhost:8080/gpn/rest/processospenalidade?codProcessoPenalidade={0}&codIndiv={1}&origem=1&quantidade=1&tipoConsulta=2"

    Public Function consulta(codProcessoPenalidade As Long, codIndiv As Long) As ProcessoPenalidadeED

        Dim wc As Net.WebClient = CGpnGen.getRestClient()
        Dim url As String = String.Format(baseUrl, codProcessoPenalidade, codIndiv)
        Try
            Dim json As String = wc.DownloadString(New Uri(url))
            Dim ppLista As ListaProcessoPenalidade = CGpnGen.DeserializeJson(json, GetType(ListaProcessoPenalidade))
            Return ppLista.lista(0)
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
