''' <summary>
''' Exceção de regra de negócio; o proxy a registra no trace como informação, não como erro.
''' </summary>
<Serializable()> _
Public Class RNException
    Inherits ApplicationException

    Public Sub New(ByVal sMensagem As String, Optional ByVal innerException As System.Exception = Nothing)
        MyBase.New(sMensagem, innerException)
    End Sub

End Class
