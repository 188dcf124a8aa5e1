Imports PRInfraStr.ComunicacaoCliSer

Friend Module Modulo

    Private moMDB As ObveTra.PRDataBase
    Private moGpdReq As Object = Nothing

    ''' <summary>
    ''' The module's JalsaRia functions (TrataErro, Aviso, ForData…), with the warning title of
    ''' this module.
    ''' </summary>
    Public ReadOnly Property FunGen() As JalsaRia.CFunGen
        Get
            Return Geral.goGeral.FunGen
        End Get
    End Property

    ''' <summary>
    ''' The requests module (PRAGPDREQ) that the host loaded, or Nothing when it has none.
    ''' </summary>
    Public ReadOnly Property goGpdReq() As Object
        Get
            If moGpdReq Is Nothing Then moGpdReq = Geral.goGeral.PegaAutoModulo("PRAGPDREQ")
            Return moGpdReq
        End Get
    End Property

    ''' <summary>
    ''' Excel's COM type, or Nothing where Excel can't be had (not registered, or no COM at all):
    ''' the exports then write their CSV file and say where it is.
    ''' </summary>
    Public Function TipoExcel() As Type
        Try
            Return Type.GetTypeFromProgID("Excel.Application")
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Sub Encerrar()
        moGpdReq = Nothing
    End Sub

    ''' <summary>
    ''' Requires that a Geral instance has already been constructed, because goGeral is read here.
    ''' </summary>
    Public ReadOnly Property goTrataBD() As ObveTra.GDDtrataBD
        Get
            Return Geral.goGeral.TrataBD
        End Get
    End Property

    Public Function goMDB() As ObveTra.PRDataBase
        Try
            ' The database opens on first use. If AbrePRBanco throws, moMDB stays Nothing, so the
            ' next call tries again.
            If moMDB Is Nothing Then
                moMDB = goTrataBD.AbrePRBanco(99)
            End If
            Return moMDB
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

End Module
