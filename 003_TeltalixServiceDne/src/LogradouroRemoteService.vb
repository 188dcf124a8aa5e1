' Queries a remote address service through Remote and turns its JSON replies into LogradouroED,
' PaisED and UfED objects. The constructor points one shared Remote at the configured URL with the
' caller's key. Street queries read their inputs from the LogradouroED given to setED, while
' country and state queries take a plain argument. Each query sets the action, adds its
' parameters, executes, strips the server's type-tag member and deserializes with
' JsonExSerializer. Any failure comes back as Nothing rather than an exception.
Imports System.Collections.Generic
Imports JsonExSerializer

Public Class LogradouroRemoteService
    ''' <summary>
    ''' Field initializers run before the constructor body, so this setting is already read when New
    ''' copies it into remoto.
    ''' </summary>
    Private host As String = My.Settings.DneURL
    Private ed As LogradouroED
    Private chaveAcesso As String
    ''' <summary>
    ''' Every query reuses this one Remote, so its parameter list is state shared between calls on
    ''' the same instance.
    ''' </summary>
    Private remoto As Remote = New Remote()
    Public Sub New(ByVal chave As String)
        remoto.Key = chave
        remoto.URL = host
        ' Starts with an empty record, so a query issued before setED reads Nothing fields instead
        ' of failing on a Nothing ed outside its Try block.
        ed = New LogradouroED()
    End Sub
    ''' <summary>
    ''' Keeps the reference itself, so changes the caller makes to edPesq afterwards show up in the
    ''' next query.
    ''' </summary>
    Public Sub setED(ByVal edPesq As LogradouroED)
        ed = edPesq
    End Sub

    Public Function consultaCep() As LogradouroED
        ' Setting Action clears the previous call's parameters, so it has to come before
        ' addParameter.
        remoto.Action = "buscaporcep"
        remoto.addParameter("cep", ed.cep)
        Dim led As LogradouroED = Nothing
        Try
            Dim s As Serializer = New Serializer(GetType(LogradouroED))
            ' Errors from the request or from deserializing are caught and turned into Nothing.
            led = CType(s.Deserialize(limpaJava(remoto.execute())), LogradouroED)
        Catch ex As Exception
            led = Nothing
        End Try
        Return led
    End Function


    Public Function consultaFoneticaLogradouro() As List(Of LogradouroED)
        remoto.Action = "pesquisafonetica"
        remoto.addParameter("logradouro", ed.logradouro)
        remoto.addParameter("localidade", ed.localidade)
        remoto.addParameter("uf", ed.uf)
        remoto.addParameter("numero", ed.nro)
        Dim lista As List(Of LogradouroED) = Nothing
        Try
            Dim s As Serializer = New Serializer(GetType(List(Of LogradouroED)))
            ' The empty Catch leaves lista as Nothing, so a failed call returns Nothing rather
            ' than an empty list.
            lista = CType(s.Deserialize(limpaJava(remoto.execute())), List(Of LogradouroED))
        Catch ex As Exception
        End Try
        Return lista
    End Function

    Public Function consultaLogradouro() As List(Of LogradouroED)
        remoto.Action = "pesquisa"
        remoto.addParameter("logradouro", ed.logradouro)
        remoto.addParameter("localidade", ed.localidade)
        remoto.addParameter("uf", ed.uf)
        remoto.addParameter("numero", ed.nro)
        Dim lista As List(Of LogradouroED) = Nothing
        Try
            Dim s As Serializer = New Serializer(GetType(List(Of LogradouroED)))
            lista = CType(s.Deserialize(limpaJava(remoto.execute())), List(Of LogradouroED))
        Catch ex As Exception
        End Try
        Return lista
    End Function

    Public Function consultaPaisPorSigla(ByVal sigla As String) As PaisED
        remoto.Action = "buscapaisporsigla"
        remoto.addParameter("sigla", sigla)
        Dim ped As PaisED = Nothing
        Try
            Dim s As Serializer = New Serializer(GetType(PaisED))
            ped = CType(s.Deserialize(limpaJavaPais(remoto.execute())), PaisED)
        Catch ex As Exception
            ped = Nothing
        End Try
        Return ped
    End Function

    Public Function consultaPaisPorNome(ByVal nome As String) As List(Of PaisED)
        remoto.Action = "buscapaispornome"
        remoto.addParameter("nome", nome)
        Dim lista As List(Of PaisED) = Nothing
        Try
            Dim s As Serializer = New Serializer(GetType(List(Of PaisED)))
            lista = CType(s.Deserialize(limpaJavaPais(remoto.execute())), List(Of PaisED))
        Catch ex As Exception
        End Try
        Return lista
    End Function

    Public Function consultaUFPorSigla(ByVal sigla As String) As UfED
        remoto.Action = "buscaufporsigla"
        remoto.addParameter("sigla", sigla)
        Dim ped As UfED = Nothing
        Try
            Dim s As Serializer = New Serializer(GetType(UfED))
            ped = CType(s.Deserialize(limpaJavaUF(remoto.execute())), UfED)
        Catch ex As Exception
            ped = Nothing
        End Try
        Return ped
    End Function

    Public Function consultaUFPorNome(ByVal nome As String) As List(Of UfED)
        remoto.Action = "buscaufpornome"
        ' The state query names its parameter nomeuf, unlike the country query, which uses nome.
        remoto.addParameter("nomeuf", nome)
        Dim lista As List(Of UfED) = Nothing
        Try
            Dim s As Serializer = New Serializer(GetType(List(Of UfED)))
            lista = CType(s.Deserialize(limpaJavaUF(remoto.execute())), List(Of UfED))
        Catch ex As Exception
        End Try
        Return lista
    End Function

    ''' <summary>
    ''' Strips the server's type-tag member so the JSON fits the .NET type. The leading comma goes
    ''' too, so {"cep":"x","class":"com.teltalix.dne.ed.LogradouroED"} becomes {"cep":"x"}.
    ''' </summary>
    Private Function limpaJava(ByVal str As String) As String
        ' Replace removes every occurrence, so each element of a list reply is cleaned. A tag
        ' written first in an object, with no comma before it, or with spaces around the colon
        ' stays in place.
        Return str.Replace(",""class"":""com.teltalix.dne.ed.LogradouroED""", "")
    End Function

    ''' <summary>
    ''' Like limpaJava, this removes the member text together with the comma before it.
    ''' </summary>
    Private Function limpaJavaPais(ByVal str As String) As String
        Return str.Replace(",""class"":""com.teltalix.dne.ed.PaisED""", "")
    End Function

    Private Function limpaJavaUF(ByVal str As String) As String
        Return str.Replace(",""class"":""com.teltalix.dne.ed.UfED""", "")
    End Function

End Class
