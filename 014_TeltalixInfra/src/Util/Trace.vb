Namespace Util

    Public Class Trace

        ''' <summary>
        ''' TraceSource com o nome informado; os listeners vêm da seção system.diagnostics do arquivo
        ''' de configuração.
        ''' </summary>
        Public Shared Function CreateTraceSource(ByVal nome As String) As TraceSource
            Return New TraceSource(nome)
        End Function

    End Class

End Namespace
