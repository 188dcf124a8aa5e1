' Builds a read-only detail window for one edital from the record passed to the constructor. When
' a record is given, it fetches the full details from the GpnEdital web service. It fills the
' labels, the process list and the window title with those details, and sizes the tab and the
' window to fit. Any exception goes to TrataErro, and the service client is closed afterwards.
Imports JalsaRia.CFunGen
Imports ZALVORO
Imports ZALVORO.GpnEditalWS


Public Class frmEdital
    Sub New(ByVal editalED As editalED)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim gpnEditalRN As GpnEditalRNImplClient = Nothing
        Try
            If editalED IsNot Nothing Then

                ' Session data is set on the client before the query call that uses it.
                gpnEditalRN = New GpnEditalRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnEdital"))
                CGpnGen.gSubSetaDadosSessao(gpnEditalRN)
                ' The parameter is replaced by the detailed record, and every later field is read
                ' from it.
                editalED = gpnEditalRN.consultaDetalhesEdital(editalED)
                prSituacao.Text = goTrataBD.DescrDominio("GPNSITUACAOEDITAL", editalED.codGddSituacEdital)
                If editalED.tipoDocumentoED IsNot Nothing Then prTipoDocumento.Text = editalED.tipoDocumentoED.descricao


                ' Year 1 is the DateTime default, so an unset date leaves its label unchanged.
                If editalED.dthGeracao.Year <> 1 Then prDtGeracao.Text = editalED.dthGeracao.ToString("dd/MM/yyyy HH:mm:ss")
                If editalED.dthConfirmacao.Year <> 1 Then prDtConfirmacao.Text = editalED.dthConfirmacao.ToString("dd/MM/yyyy HH:mm:ss")
                If editalED.dthEnvioPublicacao.Year <> 1 Then prDtEnvio.Text = editalED.dthEnvioPublicacao.ToString("dd/MM/yyyy HH:mm:ss")
                If editalED.dthPublicacao.Year <> 1 Then prDtPublicacao.Text = editalED.dthPublicacao.ToString("dd/MM/yyyy")
                If editalED.dthCancelamento.Year <> 1 Then prDtCancelamento.Text = editalED.dthCancelamento.ToString("dd/MM/yyyy HH:mm:ss")
                ' The observation text is shown only for status code 4 with non-empty text;
                ' otherwise its space is removed from the tab.
                If (editalED.codGddSituacEdital = 4 AndAlso
                    Not String.IsNullOrEmpty(editalED.observacao)) Then
                    Me.prTxtObservacao.Text = editalED.observacao
                    tabEdital.Height = prTxtObservacao.Top + prTxtObservacao.Height + 6
                Else
                    prTxtObservacao.Visible = False
                    tabEdital.Height -= prTxtObservacao.Height
                End If

                ' The heights chain together: for example, a tab of 200 gives a TabControl of 226.
                ' With a TabControl top of 10, the window height is 286, and equal minimum and
                ' maximum sizes lock that height and the width.
                TabControl1.Height = tabEdital.Height + 26
                Me.MinimumSize = New Size(Me.Width, TabControl1.Top + TabControl1.Height + 50)
                Me.MaximumSize = New Size(Me.Width, TabControl1.Top + TabControl1.Height + 50)
                Me.Height = TabControl1.Top + TabControl1.Height + 50
                Me.Refresh()

                prQtdProcNotif.Text = editalED.qtdGerada

                prLocalPublicacao.Text = editalED.localPublicacao

                If editalED.processoPenalidadeLista IsNot Nothing Then
                    PrLista1.AddElemento(editalED.processoPenalidadeLista, False)
                End If

                Me.Text &= editalED.codEditalFormatado

            End If

        Catch ex As Exception
            Call TrataErro(ex)
        Finally
            ' This runs after an error too; gpnEditalRN is still Nothing here when no record was
            ' given.
            CGpnGen.FechaCliente(gpnEditalRN)
        End Try
    End Sub
End Class
