''' <summary>
''' Shows the form and returns the trimmed reason the user entered. OK closes the form only when
''' that text is not blank, while Cancel or an error gives an empty string.
''' </summary>
Public Class frmObsCancelaNotificacao

    Private motivo As String = String.Empty

    Public Function CarregaForm() As String
        Try

            JalsaRia.CFunGen.ShowForm(Me, True, Nothing)

            ' Reads motivo as the OK or Cancel handler left it.
            CarregaForm = Me.motivo
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
            CarregaForm = String.Empty
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_CancelarClick(ByRef CancelarFechamento As Boolean) Handles PrOkCancelarAjuda1.CancelarClick
        Me.motivo = String.Empty
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        ' Text made only of spaces counts as empty, so the warning shows and the form stays open.
        If String.IsNullOrEmpty(Me.prTxtMotivo.Text.Trim()) Then
            goGeral.FunGen.Aviso("Informe o Motivo.", Nothing)
        Else
            Me.motivo = Me.prTxtMotivo.Text.Trim()
            Me.Close()
        End If
    End Sub
End Class
