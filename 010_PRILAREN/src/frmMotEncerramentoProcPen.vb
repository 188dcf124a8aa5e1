''' <summary>
''' Edits one penalty-process closing reason ("motivo encerramento") in one of three modes: "I" to
''' create it, "A" to change it, or "D" to view it. CarregaForm must be called first, because it
''' stores the mode and the record object that the OK handler later reads. It then fills the
''' controls and calls goGeral.ShowForm. The OK handler validates the description, sends the record
''' to the web service, and sets mbOk before closing the form. Once ShowForm returns, CarregaForm
''' hands the record back through its ByRef argument and returns mbOk.
''' </summary>
Public Class frmMotEncerramentoProcPen
    ''' <summary>
    ''' Holds the mode code "I", "A" or "D". With any other value CarregaForm shows nothing and
    ''' returns False, and the OK handler does nothing.
    ''' </summary>
    Private msFuncao As String
    Private moMotEncerramentoEDWS As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED
    ''' <summary>
    ''' Becomes True only after inclui or altera returns without an exception. Details mode,
    ''' validation failures and service errors leave it False.
    ''' </summary>
    Private mbOk As Boolean = False

    Function CarregaForm(ByRef oMotEncerramentoED As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED, ByVal sFuncao As String) As Boolean
        Try
            msFuncao = sFuncao
            moMotEncerramentoEDWS = oMotEncerramentoED
            Select Case msFuncao
                ' A new record has no audit data, so the operator and last-change labels are
                ' hidden.
                Case "I"
                    Me.Text = "Novo Motivo Encerramento Processo Penalidade"
                    prOperador.Visible = False
                    prUltimaAlteracao.Visible = False

                    goGeral.ShowForm(Me, True)

                Case "A"
                    Me.Text = "Editar Motivo Encerramento Processo Penalidade"
                    prDescricao.Text = moMotEncerramentoEDWS.descricao
                    ' The operator label joins the organisation and the user, e.g. "ORG/USER".
                    prOperador.Text = moMotEncerramentoEDWS.controlePropriedades.ctrOrgAtu & "/" & moMotEncerramentoEDWS.controlePropriedades.ctrUsuAtu
                    prUltimaAlteracao.Text = moMotEncerramentoEDWS.controlePropriedades.ctrDthAtu

                    goGeral.ShowForm(Me, True)

                Case "D"
                    Me.Text = "Detalhes Motivo Encerramento Processo Penalidade"
                    prDescricao.Text = moMotEncerramentoEDWS.descricao
                    prDescricao.Enabled = False
                    prOperador.Text = moMotEncerramentoEDWS.controlePropriedades.ctrOrgAtu & "/" & moMotEncerramentoEDWS.controlePropriedades.ctrUsuAtu
                    prUltimaAlteracao.Text = moMotEncerramentoEDWS.controlePropriedades.ctrDthAtu
                    ' Details mode disables the description and relabels OK as "Fechar", so OK
                    ' only closes the form.
                    prOk.OKText = "Fechar"

                    goGeral.ShowForm(Me, False)
            End Select
            ' After inclui or altera this is the instance returned by the service, not the one the
            ' caller passed in.
            oMotEncerramentoED = moMotEncerramentoEDWS
            Return (mbOk)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Dim oMotEncerramentoWS As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImplClient = Nothing

        Try
            ' A new client is built on each click from the shared binding and the endpoint named
            ' "GpnMotivoEncerramentoPenalidade". Session data is attached before any service call.
            oMotEncerramentoWS = New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoEncerramentoPenalidade"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oMotEncerramentoWS)

            Select Case msFuncao
                Case "I"
                    If Me.ValidaCampos() Then
                        moMotEncerramentoEDWS.descricao = prDescricao.Text.Trim()
                        moMotEncerramentoEDWS = oMotEncerramentoWS.inclui(moMotEncerramentoEDWS)

                        goGeral.FunGen.Aviso("Motivo Encerramento Penalidade incluído com sucesso!", Nothing)
                        mbOk = True
                        Me.Close()
                    End If

                Case "A"
                    If Me.ValidaCampos() Then
                        ' Keeps the old text so that a failed altera does not leave the unsaved
                        ' description in the object CarregaForm returns to the caller.
                        Dim sDescricaoAnterior As String = moMotEncerramentoEDWS.descricao
                        moMotEncerramentoEDWS.descricao = prDescricao.Text.Trim()
                        Try
                            moMotEncerramentoEDWS = oMotEncerramentoWS.altera(moMotEncerramentoEDWS)
                        Catch
                            moMotEncerramentoEDWS.descricao = sDescricaoAnterior
                            Throw
                        End Try

                        goGeral.FunGen.Aviso("Motivo Encerramento Penalidade alterado com sucesso!", Nothing)
                        mbOk = True
                        Me.Close()
                    End If

                Case "D"
                    Me.Close()
            End Select
        Catch ex As Exception
            ' Errors go to TrataErro and the form stays open, so the user can correct the input
            ' and retry.
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ' Runs on every path, including details mode and failed validation. oMotEncerramentoWS
            ' is still Nothing if the constructor threw.
            ZALVORO.CGpnGen.FechaCliente(oMotEncerramentoWS)
        End Try
    End Sub

    Private Function ValidaCampos() As Boolean
        Try
            ' A description of only spaces trims to "" and is rejected. The quote checks below
            ' look at the untrimmed text, so "a'b" fails on the single quote.
            If Trim(prDescricao.Text()).Equals("") Then
                goGeral.FunGen.Aviso("Descrição deve ser informada.", Nothing)
                Return False
            ElseIf prDescricao.Text.Contains("'") Or prDescricao.Text.Contains(Chr(34)) Then
                goGeral.FunGen.Aviso("Descrição contém caracter inválido.", Nothing)
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
End Class
