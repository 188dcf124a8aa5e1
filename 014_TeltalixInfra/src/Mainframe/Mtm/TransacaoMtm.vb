' Executa returns an empty string for any msgEnvio, without reading it.
Namespace Mainframe.Mtm

    Public Class TransacaoMtm


        Public Shared Function Executa(ByVal msgEnvio As String) As String
            Return ""
        End Function

    End Class

End Namespace
