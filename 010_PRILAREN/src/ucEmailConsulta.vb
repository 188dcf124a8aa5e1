''' <summary>
''' Fills e-mail controls (subject, send date, sender, recipients, copy list, message) from a list
''' of field entries.
''' </summary>
Public Class ucEmailConsulta

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' If the array is Nothing, reading Length throws, and the Catch block passes that exception on
    ''' to the caller.
    ''' </summary>
    Public Sub New(ByVal lstValorCampo() As ZALVORO.GpnDetalhesProcessoPenalidadeWS.valorCampoED)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try

            For i As Integer = 0 To lstValorCampo.Length - 1

                ' The field number chooses which control gets the value. Numbers outside 66 to 71
                ' are skipped. If a number repeats, the last entry overwrites the earlier ones.
                If lstValorCampo(i).nroIntCampoAndamento = 66 Then
                    Me.prAssunto.Text = lstValorCampo(i).valorTxt
                ElseIf lstValorCampo(i).nroIntCampoAndamento = 67 Then
                    Me.prDataEnvio.Text = CStr(lstValorCampo(i).valorDth)
                ElseIf lstValorCampo(i).nroIntCampoAndamento = 68 Then
                    Me.prRemetente.Text = lstValorCampo(i).valorTxt
                ElseIf lstValorCampo(i).nroIntCampoAndamento = 69 Then
                    Me.prPara.Text = lstValorCampo(i).valorTxt
                ElseIf lstValorCampo(i).nroIntCampoAndamento = 70 Then
                    Me.prCc.Text = lstValorCampo(i).valorTxt
                ElseIf lstValorCampo(i).nroIntCampoAndamento = 71 Then
                    Me.prMensagem.Text = lstValorCampo(i).valorTxt
                End If

            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region
End Class
