' Asks the GpnCorreios web service to reprocess one file, named in prArquivo, when OK is clicked.
Imports System.Windows.Forms

Public Class frmReprocessaArqCorreio


    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim wse As ZALVORO.GpnCorreiosWS.GpnCorreiosRNImplClient = Nothing
        Try
            wse = New ZALVORO.GpnCorreiosWS.GpnCorreiosRNImplClient(ZALVORO.CGpnGen.GetBind, _
                             ZALVORO.CGpnGen.GetEndpointAddress("GpnCorreios"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(wse)
            Dim xEd As New ZALVORO.GpnCorreiosWS.correiosED
            ' Appends ".txt": "ABC" gives "ABC.txt" for both with-extension fields; the bare text
            ' fills the without-extension field.
            Dim nome As String = prArquivo.Text & ".txt"
            xEd.nomeArquivoComExtensao = nome
            xEd.nomeArquivoParaReprocessamento = nome
            xEd.nomeArquivoSemExtensao = prArquivo.Text

            wse.reprocessamentoArquivoEnviadoPelosCorreios(xEd)
        Catch excp As Exception
            Throw New Exception(excp.Message, excp)
        Finally
            ' Runs on success or failure; wse is still Nothing if construction threw.
            ZALVORO.CGpnGen.FechaCliente(wse)
        End Try
    End Sub
End Class
