' Shows a read-only summary of one postal delivery record and lets the user open its tracking
' history or its receipt image. Refresh copies the given record into the control's own field and
' then calls PopularTela, which fills the text boxes. The two button handlers later build an
' object code from that same field, so they show whichever record was last passed to Refresh.
Option Explicit On
Imports ZALVORO.GpnDetalhesProcessoPenalidadeWS
Imports ZALVORO.CGpnGen

Public Class ucInformacaoPostal
    Dim informacaoPostalED As New informacaoPostalED

    ''' <summary>
    ''' Failures from the copy or from filling the screen are wrapped in a new exception that keeps
    ''' the original message and inner exception.
    ''' </summary>
    Public Overloads Sub Refresh(ByVal infoPostalED As informacaoPostalED)
        Try
            ' ClonarObjeto gets the held field and the passed record before PopularTela reads the
            ' field.
            JalsaRia.CFunGen.ClonarObjeto(informacaoPostalED, infoPostalED)
            PopularTela()
        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub

    Private Sub PopularTela()
        Try
            txtNome.Text = informacaoPostalED.nomeDestinatario

            ' Each optional value is shown only when its Specified flag is set; otherwise the box
            ' is cleared so nothing from an earlier record is left behind.
            If informacaoPostalED.dthSedexSpecified Then _
                    txtDataSedex.Text = informacaoPostalED.dthSedex.ToString("dd/MM/yyyy") _
            Else txtDataSedex.Text = String.Empty

            If informacaoPostalED.dthRetornoSpecified Then _
                    txtDataRetorno.Text = informacaoPostalED.dthRetorno.ToString("dd/MM/yyyy") _
            Else txtDataRetorno.Text = String.Empty

            If informacaoPostalED.dthArquivoSpecified Then _
                    txtDatRegSis.Text = informacaoPostalED.dthArquivo.ToString("dd/MM/yyyy") _
            Else txtDatRegSis.Text = String.Empty
            Dim strEndereco As String = String.Empty, strComplemento As String = String.Empty
            ' Only municipality, street, postcode and state are passed; the other parts are empty.
            ' The text comes back through the last two arguments.
            CEndereco.MontaEndereco(informacaoPostalED.municipioDestinatario, informacaoPostalED.enderecoDestinatario, String.Empty, String.Empty, _
                                    informacaoPostalED.cepDestinatario, informacaoPostalED.ufDestinatario, String.Empty, String.Empty, strEndereco, strComplemento)
            txtEndereco.Text = strEndereco & strComplemento

            ' Coded values are turned into descriptions by looking them up in a named domain.
            If informacaoPostalED.codGddOrigEndSpecified Then _
                    txtOrigem.Text = goTrataBD.DescrDominio("GPNORIGEMENDERECO", informacaoPostalED.codGddOrigEnd) _
                Else txtOrigem.Text = String.Empty

            txtSerie.Text = informacaoPostalED.serieAR

            ' The number is left-padded with zeros to nine digits, so 1234 shows as 000001234.
            If informacaoPostalED.nroSedexSpecified Then _
                    txtNumeroSedex.Text = informacaoPostalED.nroSedex.ToString.PadLeft(9, "0") _
                Else txtNumeroSedex.Text = String.Empty

            If informacaoPostalED.codGddRetornoSedexSpecified Then _
                    txtSituacao.Text = goTrataBD.DescrDominio("GPNRETORNOSEDEX", informacaoPostalED.codGddRetornoSedex) _
                Else txtSituacao.Text = String.Empty

            ' The plate box is shown only when a plate is present.
            If Not String.IsNullOrEmpty(informacaoPostalED.placaVeicOrigEnd) Then

                txtPlaca.Visible = True
                txtPlaca.Text = informacaoPostalED.placaVeicOrigEnd

            Else
                txtPlaca.Visible = False
                txtPlaca.Text = String.Empty
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnHistoricoObjeto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistoricoObjeto.Click
        Try
            ' The object code is series, then the nine-digit padded number, then "BR". For
            ' example, series "AB" and number 1234 give "AB000001234BR".
            Dim strObjeto As String = Me.informacaoPostalED.serieAR & Me.informacaoPostalED.nroSedex.ToString.PadLeft(9, "0") & "BR"

            goGeral.FunGen.AbrirPaginaInternet("http://websro.correios.com.br/sro_bin/txect01$.QueryList?P_COD_UNI=" & strObjeto & "&P_LINGUA=001&P_TIPO=001")

        Catch ex As Exception
            ' Errors are handled here rather than rethrown, because this is a click handler.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnImagemAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImagemAR.Click
        Dim strObjeto As String = Me.informacaoPostalED.serieAR & Me.informacaoPostalED.nroSedex.ToString.PadLeft(9, "0") & "BR"

        ZALVORO.CGpnGen.goInterface.CarregaEspelhoAR(Nothing, EvraRia.enTipoDocECT.enAR, strObjeto)
    End Sub

End Class
