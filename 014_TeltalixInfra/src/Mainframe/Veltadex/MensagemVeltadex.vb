' Runs a mainframe transaction through the ZenreNix GCIDIV component's EnvRecDadosCli call. The
' settings come from the VeltadexED passed in, or else from the base class's tempEnvED. The reply
' is split into a four-digit status, a one-digit continuation value and the payload. Any status
' other than 1 becomes a MainframeException carrying that status as CodErro. Otherwise the
' continuation value is written back and the payload is returned. The single-type variant makes
' the reply object the same instance as the sent one.
Imports ZenreNix

Namespace Mainframe.Veltadex
''' <summary>
''' Sends one transaction through the VELTADEX470 gateway and reads its reply. The settings come from
''' VeltadexED when one is set.
''' </summary>
Public Class MensagemVeltadex(Of TMsgEnvioED As New, TMsgRetornoED As New)
   Inherits Mensagem(Of TMsgEnvioED, TMsgRetornoED)

   Private m_veltadexED As VeltadexED

   Public Sub New()
      MyBase.New()
   End Sub

   Public Sub New(ByVal ed As VeltadexED)
      MyBase.New()
      m_veltadexED = ed
   End Sub

   Public Property VeltadexED() As VeltadexED
      Get
         Return m_veltadexED
      End Get
      Set(ByVal value As VeltadexED)
         m_veltadexED = value
      End Set
   End Property

   Public Overrides Function ExecutaTransacao(ByVal msg As String) As String
      Dim veltadex As GCIDIV
      Dim strCab As Integer
      Dim strMsg As String
      Dim bytContErro As Byte
      Dim ed As VeltadexED

      veltadex = CreateObject("ZenreNix.GCIDIV")

      If IsNothing(m_veltadexED) Then
         ed = tempEnvED
      Else
         ed = m_veltadexED
      End If


      Try


         ' Only failures of the call itself are wrapped here; a malformed reply fails below with a
         ' conversion exception instead.
         strMsg = veltadex.EnvRecDadosCli( _
         ed.Sistema, _
         ed.Servico, _
         ed.Programa, _
         ed.Transacao, _
         ed.Cliente, _
         ed.Matricula, _
         ed.Senha, _
         msg, _
         ed.EndIPCliente, _
         ed.TimeOut, _
         ed.Cont)

      Catch exp As Exception
         Throw New MainframeException("Erro ao chamar o método EnvRecDadosCli do componete ZenreNix.", exp)
      End Try

      ' Example: a reply of "00011ABC" gives status 1, continuation 1 and payload "ABC".
      strCab = CInt(Mid(strMsg, 1, 4))
      bytContErro = CByte(Mid(strMsg, 5, 1))
      strMsg = Mid(strMsg, 6)

      If strCab <> 1 Then
         Throw New MainframeException("Erro retornado pela VELTADEX470: " & strMsg & " - " & strCab, strCab)
      End If

      ' Without a set VeltadexED, the continuation goes to tempRetED rather than tempEnvED, so
      ' that object must itself be a VeltadexED for the cast to succeed.
      If IsNothing(m_veltadexED) Then
         CType(tempRetED, VeltadexED).Cont = bytContErro
      Else
         m_veltadexED.Cont = bytContErro
      End If

      Return strMsg

   End Function

End Class

Public Class MensagemVeltadex(Of TMsgED As New)
   Inherits MensagemVeltadex(Of TMsgED, TMsgED)

   Public Sub New()
      MyBase.New()
   End Sub

   Public Sub New(ByVal ed As VeltadexED)
      MyBase.New(ed)
   End Sub

   ''' <summary>
   ''' Returns the very instance it receives, so the send and reply sides share one object.
   ''' </summary>
   Protected Overrides Function InicializaEdRetorno(ByVal ed As TMsgED) As TMsgED

      Return ed

   End Function

End Class
End Namespace
