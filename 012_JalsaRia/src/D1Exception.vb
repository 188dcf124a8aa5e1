''' <summary>
''' An exception that carries a message category (error, alert or information) alongside its text,
''' with or without a chained inner exception. The category is set by either constructor and is read
''' back through TipoMensagem.
''' </summary>
Public Class D1Exception : Inherits System.Exception

    Public Sub New(ByVal sMensagem As String, _
                   ByVal iTipoMensagem As enumTipoMensagem)
        MyBase.New(sMensagem)
        miTipoMsg = iTipoMensagem
    End Sub


    'Excecao com encadeamento
    Public Sub New(ByVal sMensagem As String, _
                   ByVal iTipoMensagem As enumTipoMensagem, _
                   ByVal oInnerException As System.Exception)
        MyBase.New(sMensagem, oInnerException)
        miTipoMsg = iTipoMensagem
    End Sub

    Private miTipoMsg As enumTipoMensagem
    Public ReadOnly Property TipoMensagem() As enumTipoMensagem
        Get
            Return miTipoMsg
        End Get
    End Property

    Enum enumTipoMensagem
        MsgErro = 1
        MsgAlerta = 2
        MsgInformacao = 3
    End Enum
End Class
