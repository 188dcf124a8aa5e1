' Shows a letter PDF in a modal preview and lets the user generate it; for three letter codes it
' then offers to reload the letter through the GpnOficio web service and open an email form with
' it. CarregaForm blocks on ShowDialog, so it returns whatever generation flag the button handler
' set before closing.
Imports ZALVORO.GpnOficioWS
Imports JalsaRia.CFunGen
Imports System.ServiceModel

Public Class frmPreviewOficio

    Private moOficioED As oficioED
    Private msNomeCond As String
    Private mbGerou As Boolean

    Public Function CarregaForm(ByVal edOficio As oficioED, ByVal sCaminhoOficio As String, ByVal sNomeCond As String) As Object
        Try
            moOficioED = edOficio
            msNomeCond = sNomeCond
            AxAcroPDF1.src = sCaminhoOficio
            AxAcroPDF1.setShowToolbar(False)
            Me.ShowDialog()

            Return mbGerou
        Catch ex As Exception
            TrataErro(ex)
        End Try
        Return Nothing
    End Function

    Private Sub btnGerarOficio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGerarOficio.Click

        Try
            If Geral.GerarOficio(moOficioED) Then
                ' Set as soon as the letter exists so that ShowDialog's caller reads True.
                mbGerou = True
                If moOficioED.siglaOficio.Equals("OfMedAdmBPrev") Or _
                    moOficioED.siglaOficio.Equals("OfMedAdmDJud") Or _
                    moOficioED.siglaOficio.Equals("OfMedAdmDen") Then
                    If MessageBox.Show(Me, "Deseja enviar oficio gerado?", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        Dim moOficioWS As New GpnOficioRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnOficio"))
                        Try
                            ZALVORO.CGpnGen.gSubSetaDadosSessao(moOficioWS)
                            moOficioED = moOficioWS.consultaSimples(moOficioED)
                        Finally
                            ' Runs even if the session setup or query throws, so the client is
                            ' closed before the outer handler reports the error.
                            ZALVORO.CGpnGen.FechaCliente(moOficioWS)
                        End Try

                        Dim moFormEMAIL = New frmEmail
                        Dim moEdOficioCARTAO As oficioED = moFormEMAIL.CarregaForm(moOficioED)

                    End If
                End If
                Me.Close()
            End If

        Catch ex As Exception
            TrataErro(ex)
            ' A failure after generation still closes the form because the letter exists; a
            ' failure inside GerarOficio leaves the preview open.
            If mbGerou Then Me.Close()
        End Try

    End Sub
End Class
