' Holds state shared across the whole module: the goGeral instance set by Geral's constructor, an
' address object and a database object created on first use, and two late-bound references that
' Encerrar clears at shutdown. goTrataBD and goMDB read through goGeral, so they work only after
' goGeral has been set. The module also checks the format of e-mail addresses.
Imports System.Text.RegularExpressions

Module Modulo
    Private moEndereco As JalsaRia.CEndereco
    Private moPaths As New JalsaRia.CFunGen.CPaths
    Private moGeral As JalsaRia.CGeralPRA
    Private moMDB As ObveTra.PRDataBase
    Dim moGpdReq As Object = Nothing
    Dim moGpdLib As Object = Nothing
    Public Sub Encerrar()
        moGpdReq = Nothing
        moGpdLib = Nothing
    End Sub
    Public Property goGeral As JalsaRia.CGeralPRA
        Get
            Return moGeral
        End Get
        Set(ByVal Value As JalsaRia.CGeralPRA)
            moGeral = Value
        End Set
    End Property
    Public ReadOnly Property goPaths() As JalsaRia.CFunGen.CPaths
        Get
            Return moPaths
        End Get
    End Property
    Public ReadOnly Property goEndereco As JalsaRia.CEndereco
        Get
            ' Created on the first read and reused afterwards.
            If moEndereco Is Nothing Then moEndereco = New JalsaRia.CEndereco
            Return moEndereco
        End Get
    End Property
    Public ReadOnly Property goTrataBD() As ObveTra.GDDtrataBD
        Get
            Return goGeral.TrataBD()
        End Get
    End Property
    Public Function CEndereco() As ObveTra.CEndereco
        Return moGeral.CEndereco()
    End Function
    Public Function goMDB() As ObveTra.PRDataBase
        Try
            ' The database is opened once and cached. If opening fails, the next call tries again.
            If moMDB Is Nothing Then moMDB = goTrataBD.AbrePRBanco
            Return moMDB
        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Function

    Public Function ValidaEmail(emailAddress As String) As Boolean
        Try
            Dim pattern As String = "^[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$"
            Dim emailAddressMatch As Match = Regex.Match(emailAddress, pattern)
            If emailAddressMatch.Success Then
                ValidaEmail = True
            Else
                ValidaEmail = False
            End If
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
    End Function

End Module
