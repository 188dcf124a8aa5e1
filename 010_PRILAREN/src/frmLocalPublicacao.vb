' Collects a publication place and date in a modal dialog. CarregaForm asks the GpnEdital service
' for the place, fills it in and clears the date, then waits on ShowDialog. The OK handler checks
' both fields and writes them into dadosPublicacaoED before closing. CarregaForm then returns that
' same object.
Imports ZALVORO
Public Class frmLocalPublicacao

    ''' <summary>
    ''' Shared by CarregaForm and the OK handler; only a valid OK fills in its place and date.
    ''' </summary>
    Private dadosPublicacaoED As New GpnEditalWS.editalED

    Public Function CarregaForm() As GpnEditalWS.editalED
        Try
            Dim lBind As ServiceModel.Channels.Binding = CGpnGen.GetBind()
            Dim lEndPointAddress As ServiceModel.EndpointAddress = CGpnGen.GetEndpointAddress("GpnEdital")

            Dim lService As New GpnEditalWS.GpnEditalRNImplClient(lBind, lEndPointAddress)
            Try
                CGpnGen.gSubSetaDadosSessao(lService)

                prLocal.Text = lService.consultaLocalPublicacao(dadosPublicacaoED)
            Finally
                ' Runs even if the lookup throws, so the client is closed on every path.
                CGpnGen.FechaCliente(lService)
            End Try
            prData.Text = String.Empty
            ' Blocks until the form closes; the value returned below holds whatever the OK handler
            ' stored.
            Me.ShowDialog()

            Return dadosPublicacaoED

        Catch ex As Exception
            CFunGen.TrataErro(ex)
            ' Any failure is reported and Nothing is returned, so callers must check for it.
            Return Nothing
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            ' On failed validation the form stays open for correction.
            If ValidaCampos() Then
                dadosPublicacaoED.localPublicacao = prLocal.Text()
                dadosPublicacaoED.dthPublicacao = CDate(prData.TextMask())
                ' Without this flag set, XML serialization leaves the date out.
                dadosPublicacaoED.dthPublicacaoSpecified = True
                Me.Close()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function ValidaCampos() As Boolean
        Dim data As Date

        Try
            '============================================================='
            'Local de Publicação
            '============================================================='
            If prLocal.Text.Trim() = "" Then
                Modulo.goGeral.FunGen.Aviso("Local de Publicação deve ser preenchido.", prLocal)
                Return False
            End If

            '============================================================='
            'Data de Publicação
            '============================================================='
            If prData.Text.Trim() = "" Then
                Modulo.goGeral.FunGen.Aviso("Data de Publicação deve ser preenchido.", prData)
                Return False
            End If
            ' Parses the same masked text that CDate converts in the OK handler, so that
            ' conversion does not fail there.
            If Not Date.TryParse(prData.TextMask, data) Then
                Modulo.goGeral.FunGen.Aviso("Data de Publicação deve ser válida.", prData)
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
