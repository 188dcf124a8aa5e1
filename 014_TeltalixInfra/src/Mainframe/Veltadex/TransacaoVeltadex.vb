' Makes a one-shot shared call to the same EnvRecDadosCli gateway with an explicit VeltadexED.
' When the four-digit status is not 1, it throws a MainframeException whose CodErro is that
' status.
Imports ZenreNix
Imports Teltalix.Infra.Mainframe

Namespace Mainframe.Veltadex
Public Class TransacaoVeltadex
   ''' <summary>
   ''' Unlike MensagemVeltadex, this reads no continuation flag and updates nothing on cab.
   ''' </summary>
   Public Shared Function Executa(ByVal msgEnvio As String, ByVal cab As VeltadexED) As String
      Dim veltadex As GCIDIV
      Dim strCab As Integer
      Dim strMsg As String

      veltadex = CreateObject("ZenreNix.GCIDIV")

      Try
         strMsg = veltadex.EnvRecDadosCli( _
            cab.Sistema, _
            cab.Servico, _
            cab.Programa, _
            cab.Transacao, _
            cab.Cliente, _
            cab.Matricula, _
            cab.Senha, _
            msgEnvio, _
            cab.EndIPCliente, _
            cab.TimeOut, _
            cab.Cont)
      Catch exp As Exception
         Throw New MainframeException("Erro ao chamar o método EnvRecDadosCli do componete ZenreNix.", exp)
      End Try

      strCab = CInt(Mid(strMsg, 1, 4))

      If strCab <> 1 Then
         Throw New MainframeException("Erro retornado pela VELTADEX470: " & Mid(strMsg, 6) & " - " & strCab, strCab)
      End If

      ' Keeps everything from the fifth character on, so the continuation digit stays at the
      ' front: "00010ABC" returns "0ABC", whereas the error message above uses text from the sixth
      ' character.
      Return Mid(strMsg, 5)

   End Function
End Class
End Namespace
