''' <summary>
''' Modal dialog asking whether to notify the condutor. CarregaForm fills the labels and blocks on
''' ShowDialog, and the OK handler sets the two fields. CarregaForm then hands those fields back
''' through the ByRef flag and its return value.
''' </summary>
Public Class frmNotificarProcPenalidade
    Dim mbNotificarCondutor As Boolean
    ''' <summary>
    ''' Only the OK handler sets this, so any other way of closing makes CarregaForm return False.
    ''' </summary>
    Dim mbOK As Boolean = False

    Public Function CarregaForm(ByVal nomeCondutor As String, ByVal cnh As String, ByVal existeRecolhimento As String, ByRef bNotificaCondutor As Boolean, ByVal sNotificacao As String) As Boolean
        Try
            mbNotificarCondutor = bNotificaCondutor
            prCondutor.Text = nomeCondutor
            prCNH.Text = cnh
            ' Any value but "N", empty included, shows "Sim".
            If existeRecolhimento = "N" Then prExisteRecolhimento.Text = "Não" Else prExisteRecolhimento.Text = "Sim"
            gbNotificar.Text = sNotificacao
            Me.ShowDialog()
            bNotificaCondutor = mbNotificarCondutor
            Return mbOK
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            ' With neither option checked, the caller's original value is kept.
            If optNao.Checked = True Then
                mbNotificarCondutor = False
            ElseIf optSim.Checked = True Then
                mbNotificarCondutor = True
            End If
            mbOK = True
            Me.Close()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
