''' <summary>
''' The other add-on modules and libraries this module calls, late-bound.
''' </summary>
Public Module Automodulo

    ''' <summary>
    ''' The requests module (PRAGPDREQ) the host loaded, or Nothing when it has none.
    ''' </summary>
    Public ReadOnly Property goGpdReq() As Object
        Get
            Return goGeral.PegaAutoModulo("PRAGPDREQ")
        End Get
    End Property

    ''' <summary>
    ''' The general object of the requests library (the COM server PRGPDLIB), or Nothing where it
    ''' can't be created.
    ''' </summary>
    Public ReadOnly Property goGPDLib() As Object
        Get
            Try
                Return goTrataBD.CreateCGpdGen()
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

End Module
