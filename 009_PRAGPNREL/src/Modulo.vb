Imports PRInfraStr.ComunicacaoCliSer

Friend Module Modulo

    Private moMDB As PRInfraStr.MDI.GDD.PRDataBase
    Private moGpdReq As Object = Nothing

    Public Sub Encerrar()
        moGpdReq = Nothing
    End Sub

    ''' <summary>
    ''' Requires that a Geral instance has already been constructed, because goGeral is read here.
    ''' </summary>
    Public ReadOnly Property goTrataBD() As PRInfraStr.MDI.GDD.ManutBD
        Get
            Return Geral.goGeral.getManutBD()
        End Get
    End Property

    Public Function goMDB() As PRInfraStr.MDI.GDD.PRDataBase
        Try
            ' The database opens on first use. If AbrePRBanco throws, moMDB stays Nothing, so the
            ' next call tries again.
            If moMDB Is Nothing Then
                moMDB = goTrataBD.AbrePRBanco
            End If
            Return moMDB
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

End Module
