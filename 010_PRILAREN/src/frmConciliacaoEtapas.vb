' Adds a UF to BCA stage-code reconciliation through the GpnConciliacaoEtapas web service. On OK,
' local validation runs first. The filled record is then used to look up an existing match and is
' inserted only when the lookup returns nothing. Errors reset the cursor and go to the shared
' error handler.
Imports ZALVORO.GpnConciliacaoEtapasWS

Public Class frmConciliacaoEtapas

#Region "Eventos"

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            Dim conciliacaoEtapasED As conciliacaoEtapasED
            Dim conciliacaoEtapasEDR() As conciliacaoEtapasED
            If ValidaDados() Then
                Using GpnConciliacaoEtapasWS As GpnConciliacaoEtapasRNImplClient = New GpnConciliacaoEtapasRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnConciliacaoEtapas"))

                    ZALVORO.CGpnGen.gSubSetaDadosSessao(GpnConciliacaoEtapasWS)

                    conciliacaoEtapasED = New conciliacaoEtapasED()
                    conciliacaoEtapasED.uf = Me.prUF.Text
                    conciliacaoEtapasED.codEtapaBcaRS = prCodBcaRS.TextValor
                    ' The Specified flags are set so the codes are sent, because generated proxies
                    ' leave out a value whose flag is False.
                    conciliacaoEtapasED.codEtapaBcaRSSpecified = True
                    conciliacaoEtapasED.codEtapaBcaUF = prCodBcaUF.TextValor
                    conciliacaoEtapasED.codEtapaBcaUFSpecified = True

                    conciliacaoEtapasEDR = GpnConciliacaoEtapasWS.lista(conciliacaoEtapasED, New propriedadesLista)

                    ' Any result other than Nothing, even an empty array, counts as a duplicate
                    ' and stops before inclui.
                    If Not conciliacaoEtapasEDR Is Nothing Then
                        goGeral.FunGen.Aviso("UF / Cód. Etapas Já Cadastrado.", Nothing)
                        Exit Sub
                    End If

                    GpnConciliacaoEtapasWS.inclui(conciliacaoEtapasED)
                End Using
                ' Reached only when inclui did not throw, after the Using block has disposed the
                ' client.
                goGeral.FunGen.Aviso("Conciliação de Etapa BCA incluída com sucesso.", Nothing)
                Me.Close()
            End If
        Catch excecao As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(excecao)
        End Try
    End Sub

#End Region

#Region "Métodos"

    Private Function ValidaDados() As Boolean
        Try
            ValidaDados = False
            ' Stops at the first empty field and passes that control to the warning. UF is read
            ' from Value, and the codes are read from Text.
            If Me.prUF.Value = String.Empty Then
                goGeral.FunGen.Aviso("UF deve ser informada.", Me.prUF)
            ElseIf Me.prCodBcaRS.Text = String.Empty Then
                goGeral.FunGen.Aviso("Cód. Etapa BCA RS deve ser informado.", Me.prCodBcaRS)
            ElseIf Me.prCodBcaUF.Text = String.Empty Then
                goGeral.FunGen.Aviso("Cód. Etapa BCA UF deve ser informado.", Me.prCodBcaUF)
            Else
                ValidaDados = True
            End If
        Catch excecao As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(excecao)
        End Try
        ' False if a check failed or an exception was handled.
        Return ValidaDados
    End Function

#End Region

End Class
