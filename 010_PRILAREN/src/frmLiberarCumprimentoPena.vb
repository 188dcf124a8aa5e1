' Dialog that shows a penalty process and, on OK, sends one event to the GpnEvento service: a
' release of the sentence to serve, or an anticipation of it. CarregarForm stores the process and
' the function code, fills the screen, shows the form through goGeral.ShowForm and returns mbOK.
' The OK handler reads those same fields plus the reason typed in ucCumprimento. mbOK becomes True
' only after the service call returns, so it tells the caller whether the operation went through.
Imports JalsaRia.CFunGen
Imports ZALVORO


Public Class frmLiberarCumprimentoPena

    ''' <summary>
    ''' Set only by CarregarForm; supplies the display fields and the process code sent to the
    ''' service.
    ''' </summary>
    Private moProcesso As GpnProcessoPenalidadeWS.pesquisaProcessoED
    ''' <summary>
    ''' Stays False unless executaOperacao completes, so closing the dialog any other way returns
    ''' False.
    ''' </summary>
    Private mbOK As Boolean
    ''' <summary>
    ''' "LIB" sends a release and "ANT" an anticipation; any other value makes OK do nothing.
    ''' </summary>
    Private msFuncao As String

    Public Function CarregarForm(ByVal oPpesqED As GpnProcessoPenalidadeWS.pesquisaProcessoED, ByVal sFuncao As String) As Boolean

        Try
            moProcesso = oPpesqED
            msFuncao = sFuncao
            Me.MontarTela()
            goGeral.ShowForm(Me, True)
            ' Returns the value mbOK holds when ShowForm returns.
            Return mbOK

        Catch ex As System.Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub MontarTela()
        Try

            ucCumprimento.Processo = moProcesso.codigoProcessoFormatado
            ucCumprimento.Tipo = moProcesso.tipoProcessoFormatado
            ucCumprimento.Situacao = moProcesso.situacaoProcesso
            ucCumprimento.NomeCondutor = moProcesso.nomeIndividuo
            ucCumprimento.CNH = moProcesso.cnh

            ' Only "ANT" changes the caption; "LIB" keeps the designer title.
            If msFuncao.Equals("ANT") Then
                Me.Text = "Antecipar Cumprimento Pena"
            End If

        Catch ex As System.Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            ' String.Equals is case-sensitive, so "lib" matches neither branch.
            If msFuncao.Equals("LIB") Then
                Dim oOperacaoED As New GpnEventoWS.operacaoED
                oOperacaoED.codigoEventoEnum = GpnEventoWS.codigoEventoEnum.LIBERACAO_CUMPRIMENTO_PENA
                oOperacaoED.codigoEventoEnumSpecified = True
                oOperacaoED.cumprimentoCondutorED = New GpnEventoWS.cumprimentoCondutorED
                oOperacaoED.cumprimentoCondutorED.codProcessoPenalidade = moProcesso.codProcessoPenalidade
                oOperacaoED.cumprimentoCondutorED.codProcessoPenalidadeSpecified = True
                oOperacaoED.cumprimentoCondutorED.motivo = ucCumprimento.Motivo

                ' Using disposes the client when the block ends.
                Using oEvento As New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
                    Try
                        CGpnGen.gSubSetaDadosSessao(oEvento)
                        oEvento.executaOperacao(oOperacaoED)
                        Me.mbOK = True
                        goGeral.FunGen.Aviso("Cumprimento Pena liberado com sucesso.", Nothing)
                        Me.Close()
                    Catch
                        ' Abort before rethrowing so that disposing a faulted client does not
                        ' raise a second error that hides the first.
                        oEvento.Abort()
                        Throw
                    End Try
                End Using
            ElseIf msFuncao.Equals("ANT") Then
                Dim oPenalidade As New GpnCumprimentoCondutorWS.processoPenalidadeED
                oPenalidade.codProcessoPenalidade = moProcesso.codProcessoPenalidade
                oPenalidade.codProcessoPenalidadeSpecified = True

                Dim oOperacaoED As New GpnEventoWS.operacaoED
                oOperacaoED.codigoEventoEnum = GpnEventoWS.codigoEventoEnum.ANTECIPACAO_CUMPRIMENTO_PENA
                oOperacaoED.codigoEventoEnumSpecified = True
                oOperacaoED.cumprimentoCondutorED = New GpnEventoWS.cumprimentoCondutorED
                oOperacaoED.cumprimentoCondutorED.codProcessoPenalidade = moProcesso.codProcessoPenalidade
                oOperacaoED.cumprimentoCondutorED.codProcessoPenalidadeSpecified = True
                oOperacaoED.cumprimentoCondutorED.motivo = ucCumprimento.Motivo

                Using oEvento As New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
                    ' Unlike the release branch, a failure here happens outside the inner Try and
                    ' skips Abort.
                    CGpnGen.gSubSetaDadosSessao(oEvento)
                    Try
                        oEvento.executaOperacao(oOperacaoED)
                    Catch
                        oEvento.Abort()
                        Throw
                    End Try
                    ' Reached only if executaOperacao did not throw.
                    Me.mbOK = True
                    goGeral.FunGen.Aviso("Cumprimento Pena antecipado com sucesso.", Nothing)
                    Me.Close()
                End Using
            End If
        Catch ex As System.Exception
            ' Errors go to TrataErro and the form stays open for another try.
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        ' Clears only the reason; the process fields stay unchanged.
        ucCumprimento.Motivo = String.Empty
    End Sub

End Class
