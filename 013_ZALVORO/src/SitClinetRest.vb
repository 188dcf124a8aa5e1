' Sends one POST through the WebClient from CGpnGen.getRestClient to the fixed baseUrl. The body
' is form-encoded with a single field, "tipoNotificacao", whose value is a JSON string built from
' codOat and nsuAinfr. The reply bytes are returned decoded as UTF-8.
Imports System
Imports System.Net
Imports System.Collections.Specialized
Imports System.Text
Imports ZALVORO.CGpnGen

Public Class SitClinetRest
    Private Shared baseUrl As String = "https://restserver.example:443/sit/rest/autoinfracao/consultaNotificacao"
    Public Sub New()
    End Sub
    Public Function consulta(codOat As Integer, nsuAinfr As String) As String
        Dim objWEBClient As WebClient = CGpnGen.getRestClient()
        Dim url As String = baseUrl
        Try
            Dim ps As New NameValueCollection

            ' With codOat 12 and nsuAinfr "A1", the string ends ,"codOat":12,"nsuAinfr":"A1"}.
            ' codOat goes in as a bare number, and nsuAinfr goes in between quotes.
            Dim json As String = "{""tipoNotif"":8,""tipoConsulta"":""2"",""tipoCliente"":""1"",""codOat"":" & codOat & ",""nsuAinfr"":""" & nsuAinfr & """}"
            ps.Add("tipoNotificacao", json)
            Dim result As Byte() = objWEBClient.UploadValues(New Uri(url), "POST", ps)
            Dim resposta As String = (New UTF8Encoding).GetString(result)
            Return resposta
        Catch ex As Exception

            Throw ex
        End Try

    End Function
End Class
