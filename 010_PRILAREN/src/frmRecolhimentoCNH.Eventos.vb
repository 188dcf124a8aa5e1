' Event handlers and layout routines for a form that records a driver-licence collection or
' archiving result. The shared record mRecExecED carries the driver (recCnhED) and any earlier
' collection data. Every handler reads it, and driver identification replaces it. montaTela is the
' central layout step: it runs when the form is shown, when the result changes, when the date
' field is left and after a driver is identified. Process and archiving tabs load lazily on first
' entry, guarded by flags. Confirming runs montaExecucao, executes the request, forwards it and
' closes the form.
Imports ZALVORO.HabRecRecolhimentoCnhWS

Partial Public Class frmRecolhimentoCNH
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls montaAcao first, then decides the layout from the second value of prResultado. Only a
    ''' value of 1 shows the collection/archiving and observation groups. Any other result hides
    ''' both groups and always enables OK.
    ''' </summary>
    Private Sub montaTela()
        montaAcao()
        If prResultado.Value(2) = 1 Then
            grpRecolheHomolog.Visible = True
            grpObs.Visible = True
            ' mIndRecolhe selects the layout. "1" and "3" use the collection layout, with "3" as a
            ' substitution that hides the possession combo. "2" and "5" use the archiving layout,
            ' with "5" as a discard that hides the date. Any other code leaves the controls as the
            ' previous call arranged them.
            If mIndRecolhe = "1" Then
                montaTelaRecolhimento(False)
            ElseIf mIndRecolhe = "2" Then
                montaTelaArquivamento(False)
            ElseIf mIndRecolhe = "3" Then
                montaTelaRecolhimento(True)
            ElseIf mIndRecolhe = "5" Then
                montaTelaArquivamento(True)
            End If
            ' With a visible result group, confirming needs a loaded driver record.
            btnOk.Enabled = (mRecExecED.recCnhED IsNot Nothing)
        Else
            grpRecolheHomolog.Visible = False
            grpObs.Visible = False
            btnOk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Puts the date field and the possession combo on the same row at y=97 and grows the group to
    ''' 135. The observation box moves to a fixed y=256 instead of being computed from the group.
    ''' Calling this again after montaTelaArquivamento restores every field it hid.
    ''' </summary>
    Private Sub montaTelaRecolhimento(ByVal bSubstituicao As Boolean)
        prCboPosse.Location = New Point(238, 97)
        prDataRecolheHomolog.Location = New Point(6, 97)
        prTipoRecolheHomolog.Visible = True
        prNroDocHomolog.Visible = True
        prDtDocHomolog.Visible = True
        prOrgDocHomolog.Visible = True
        prDataRecolheHomolog.Visible = True
        grpRecolheHomolog.Text = "Recolhimento"
        grpRecolheHomolog.Height = 135
        grpObs.Location = New Point(6, 256)
        ' miTipoRecolhe = 1 relabels the fields for a licence form and hides the issuing-body
        ' field. The type text is set only in this branch, so other types keep whatever text the
        ' control already holds.
        If miTipoRecolhe = 1 Then
            prTipoRecolheHomolog.Text = "CNH"
            prNroDocHomolog.LabelText = "Formulário"
            prDtDocHomolog.LabelText = "Data Emissão:"
            prOrgDocHomolog.Visible = False
        Else
            prNroDocHomolog.LabelText = "Nro Docto:"
            prDtDocHomolog.LabelText = "Data Docto:"
            prOrgDocHomolog.Visible = True
        End If
        prDataRecolheHomolog.Visible = True
        prCboPosse.Visible = Not bSubstituicao
    End Sub

    ''' <summary>
    ''' Hides all document fields and shrinks the group to the archiving layout. Without discard,
    ''' date and combo share row y=19 and the height is 72. With discard, the date is hidden, the
    ''' combo moves to the left edge and the height is 46.
    ''' </summary>
    Private Sub montaTelaArquivamento(ByVal bDescarte As Boolean)
        If Not bDescarte Then
            prDataRecolheHomolog.Location = New Point(6, 19)
            prCboPosse.Location = New Point(245, 19)
            prDataRecolheHomolog.Visible = True
            grpRecolheHomolog.Height = 72
        Else
            prDataRecolheHomolog.Visible = False
            prCboPosse.Location = New Point(6, 19)
            grpRecolheHomolog.Height = 46
        End If
        prTipoRecolheHomolog.Visible = False
        prNroDocHomolog.Visible = False
        prDtDocHomolog.Visible = False
        prOrgDocHomolog.Visible = False
        grpRecolheHomolog.Text = "Arquivamento"
        Dim liNovaY As Integer
        ' Observation box sits 6 pixels below the group's bottom edge. For example, a group at
        ' Y=110 with height 72 puts it at Y=188, and the same group with height 46 puts it at
        ' Y=162.
        liNovaY = grpRecolheHomolog.Location.Y + grpRecolheHomolog.Height + 6
        grpObs.Location = New Point(6, liNovaY)
    End Sub

    ''' <summary>
    ''' Sets mbRecolheGPN only for a record whose indRecolhe is specified and equals 2. Any other
    ''' record, or a missing one, leaves the flag's previous value untouched.
    ''' </summary>
    Private Sub verificaRecolhimentoGPN()
        Dim iRec() As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED
        If mRecExecED.recCnhED IsNot Nothing Then
            ' Plain And evaluates both operands, so indRecolhe is read even when its Specified
            ' flag is False.
            If mRecExecED.recCnhED.indRecolheSpecified And mRecExecED.recCnhED.indRecolhe = 2 Then
                'Arquivamento
                Using loGpn As New ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnIntegracao"))
                    ' Session data must be applied to the client before the service call.
                    ZALVORO.CGpnGen.gSubSetaDadosSessao(loGpn)
                    Dim recGpn As New ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED
                    recGpn.k001CodIndiv = mRecExecED.recCnhED.codIndivKgid251
                    recGpn.k001CodIndivSpecified = True
                    iRec = loGpn.listaProcessosRecolhimentoCondutor(recGpn)
                    ' A null reply and an empty array both mean no collection process was found.
                    If iRec IsNot Nothing Then
                        mbRecolheGPN = (iRec.Length > 0)
                    Else
                        mbRecolheGPN = False
                    End If
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' GPN verification runs before the layout is built. Without a loaded driver record nothing is
    ''' arranged. Errors go to the common handler instead of escaping the Shown event.
    ''' </summary>
    Private Sub frmRecolhimentoCNH_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            If mRecExecED IsNot Nothing Then
                If mRecExecED.recCnhED IsNot Nothing Then
                    verificaRecolhimentoGPN()
                    montaTela()
                End If
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The process list is loaded once, on first entry to the tab. The flag is cleared only after
    ''' listaProcessos returns. An exception therefore leaves it set, and the next entry tries
    ''' again.
    ''' </summary>
    Private Sub tabProcessos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabProcessos.Enter
        Try
            Me.Cursor = Cursors.WaitCursor
            If mRecExecED.recCnhED IsNot Nothing Then
                If mbCarregaProcessos Then
                    listaProcessos(False, mRecExecED.recCnhED.codIndivKgid251)
                    mbCarregaProcessos = False
                End If
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same load-once pattern as the processes tab. A failed montaArquivamentoAtivo keeps the flag
    ''' set, so the load retries on the next entry.
    ''' </summary>
    Private Sub tabArquivamento_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabArquivamento.Enter
        Try
            Me.Cursor = Cursors.WaitCursor
            If mbCarregaArquivamento Then
                montaArquivamentoAtivo()
                mbCarregaArquivamento = False
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the infraction list through the PRAGIDCONDUTOR auto-module, passing the licence type
    ''' and number and the name. The prefix label is "CNH: " when cnhTipo is 1 and "PGU: " for any
    ''' other type. The module is looked up twice, once for the check and once for the call.
    ''' </summary>
    Private Sub bnInfracoes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnInfracoes.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If goGeral.PegaAutoModulo("PRAGIDCONDUTOR") IsNot Nothing Then
                goGeral.PegaAutoModulo("PRAGIDCONDUTOR").CEspecifica.fSHOWListaInfracoes(2, 0, _
                                                                                mRecExecED.recCnhED.cnhTipo, _
                                                                                (IIf(mRecExecED.recCnhED.cnhTipo = 1, "CNH: ", "PGU: ")), _
                                                                                 mRecExecED.recCnhED.cnhNumero, _
                                                                                 mRecExecED.recCnhED.nome)

            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDCONDUTOR")
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Calls goGeral directly with the driver's code, licence type, number, state and name. There
    ''' is no module availability check here, unlike the neighbouring buttons.
    ''' </summary>
    Private Sub btnProcessos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnProcessos.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            goGeral.sSHOWProcesssos2(mRecExecED.recCnhED.codIndivKgid251, 0, False, mRecExecED.recCnhED.cnhTipo, mRecExecED.recCnhED.cnhNumero, _
                    mRecExecED.recCnhED.cnhUf, mRecExecED.recCnhED.nome, True, True)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Blocks and impediments both go through PRAGIDPROCESSO with the same identification set:
    ''' individual code, name, identity document, its state and licence number.
    ''' </summary>
    Private Sub btnBloqueios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBloqueios.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If goGeral.PegaAutoModulo("PRAGIDPROCESSO") IsNot Nothing Then
                goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.fSHOWLocalizarBloqueios(mRecExecED.recCnhED.codIndivKgid251, mRecExecED.recCnhED.nome, _
                                                                mRecExecED.recCnhED.ident, mRecExecED.recCnhED.identUf, mRecExecED.recCnhED.cnhNumero)

            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO")
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnImpedimentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpedimentos.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If goGeral.PegaAutoModulo("PRAGIDPROCESSO") IsNot Nothing Then
                goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.fSHOWLocalizarImpedimentos(mRecExecED.recCnhED.codIndivKgid251, mRecExecED.recCnhED.nome, _
                                                                                            mRecExecED.recCnhED.ident, mRecExecED.recCnhED.identUf, _
                                                                                             mRecExecED.recCnhED.cnhNumero)
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO")
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' History needs only the individual code.
    ''' </summary>
    Private Sub btnHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistorico.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If goGeral.PegaAutoModulo("PRAGIDCONDUTOR") IsNot Nothing Then
                goGeral.PegaAutoModulo("PRAGIDCONDUTOR").CEspecifica.Historico(mRecExecED.recCnhED.codIndivKgid251)

            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDCONDUTOR")
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick a driver and rebuilds the form around that driver. Cancelling the search
    ''' (no selection) changes nothing and never touches the cursor.
    ''' </summary>
    Private Sub btnIndetificaCondutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndetificaCondutor.Click
        Try
            Dim loFormPesq As New frmPesquisaCondutor
            loFormPesq.CarregaForm(True, True)
            If loFormPesq.CondutorSelecionado IsNot Nothing Then
                Me.Cursor = Cursors.WaitCursor
                Dim loRec As ZALVORO.HabRecRecolhimentoCnhWS.recCnhED
                loRec = Nothing
                ' Without indRecolhe on the search result, full licence data is fetched from the
                ' HabRecCnh service. The result is copied field by field into this form's record
                ' type through ClonarObjeto.
                If Not loFormPesq.CondutorSelecionado.indRecolheSpecified Then

                    Using loClient As New ZALVORO.HabRecCnhWS.HabRecCnhRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("HabRecCnh"))
                        ZALVORO.CGpnGen.gSubSetaDadosSessao(loClient)


                        Dim loCon As New ZALVORO.HabRecCnhWS.recCnhPesqED
                        loCon.codIndiv = loFormPesq.CondutorSelecionado.codIndiv
                        loCon.codIndivSpecified = True
                        Dim loCNH As ZALVORO.HabRecCnhWS.recCnhED
                        loCNH = loClient.consultaDadosCNH(loCon)
                        ' A null reply leaves loRec as Nothing, so the current driver and layout
                        ' stay unchanged.
                        If loCNH IsNot Nothing Then
                            loRec = New ZALVORO.HabRecRecolhimentoCnhWS.recCnhED
                            JalsaRia.CFunGen.ClonarObjeto(loRec, loCNH)
                        End If
                    End Using
                Else
                    ' Otherwise the record is assembled from the search result itself. Each value
                    ' with a Specified counterpart has that flag set to True so the field is
                    ' treated as present. Values without one are assigned directly.
                    loRec = New ZALVORO.HabRecRecolhimentoCnhWS.recCnhED
                    loRec.codIndivKgid251 = loFormPesq.CondutorSelecionado.codIndiv
                    loRec.codIndivKgid251Specified = True
                    loRec.cnhNroForm = loFormPesq.CondutorSelecionado.nroFormCnh
                    loRec.cnhNroFormSpecified = True
                    loRec.cnhNumero = loFormPesq.CondutorSelecionado.registro
                    loRec.cnhNumeroSpecified = True
                    loRec.cnhTipo = loFormPesq.CondutorSelecionado.tpRegistro
                    loRec.cnhTipoSpecified = True
                    loRec.cnhUf = loFormPesq.CondutorSelecionado.ufDominio
                    loRec.cnhCategoria = loFormPesq.CondutorSelecionado.categoria
                    loRec.cnhSamdValidade = loFormPesq.CondutorSelecionado.samdValid
                    loRec.cnhSamdValidadeSpecified = True
                    loRec.cnhSamdEmissao = loFormPesq.CondutorSelecionado.samdEmissao
                    loRec.cnhSamdEmissaoSpecified = True
                    loRec.cnhSituacaoMensagem = loFormPesq.CondutorSelecionado.situacaoCnh
                    loRec.nome = loFormPesq.CondutorSelecionado.nome
                    loRec.indRecolhe = loFormPesq.CondutorSelecionado.indRecolhe
                    loRec.indRecolheSpecified = True
                End If
                If loRec IsNot Nothing Then

                    ' The new record replaces the shared one before any display routine runs, so
                    ' every later step sees the chosen driver.
                    mRecExecED.recCnhED = loRec
                    montaCondutorIdentificado(True)

                    Using loClientH As New ZALVORO.HabCnhRecolhidaWS.HabCnhRecolhidaRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("HabCnhRecolhida"))
                        ZALVORO.CGpnGen.gSubSetaDadosSessao(loClientH)

                        Dim loArq3H As New ZALVORO.HabCnhRecolhidaWS.cnhRecolhidaArq3ED
                        loArq3H.nroFormCnh = loRec.cnhNroForm
                        loArq3H.nroFormCnhSpecified = True
                        loArq3H.codIndiv = loRec.codIndivKgid251
                        loArq3H.codIndivSpecified = True
                        Dim loArq2H As ZALVORO.HabCnhRecolhidaWS.cnhRecolhidaArq3ED

                        ' Looks up an existing collection by the form number and the individual
                        ' code just copied into loRec.
                        loArq2H = loClientH.consultaRecolhimentoHAB(loArq3H)
                        If loArq2H IsNot Nothing Then
                            ' The service type is converted into the form's own cnhRecolhidaArq3ED
                            ' type by cloning. A null reply clears the previous driver's data, so
                            ' it cannot leak into the new display.
                            mRecExecED.cnhRecolhidaArq3ED = New cnhRecolhidaArq3ED()
                            JalsaRia.CFunGen.ClonarObjeto(mRecExecED.cnhRecolhidaArq3ED, loArq2H)
                        Else
                            mRecExecED.cnhRecolhidaArq3ED = Nothing
                        End If

                        ' Active collection and homologation panels are rebuilt from the new data
                        ' before montaTela re-applies the layout.
                        montaRecolhimentoAtivo()
                        montaRecolheHomologacao()
                    End Using
                    montaTela()
                End If
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the execution payload first. A Nothing payload aborts without executing or closing.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            Dim loExec As Object
            loExec = Nothing
            loExec = montaExecucao()
            If loExec Is Nothing Then
                Exit Sub
            End If
            ' executa9 receives the request number and the first result value. On a False return
            ' the form stays open and mbOK stays unset.
            If moGpdReq.executa9(mlNroReq, prResultado.Value(1), Nothing, loExec) Then
                mbOK = True
                ' Forwarding after a successful execution depends on three conditions: result code
                ' 1, type 1 and a possession text containing "DETRA". Only then does it take the
                ' encaminha path. Every other case forwards the request number directly. The form
                ' closes whichever path ran.
                If prResultado.Value(2) = 1 And miTipoRecolhe = 1 AndAlso prCboPosse.Text.Contains("DETRA") Then
                    encaminha(True)
                Else
                    moGpdReq.Encaminhar2(mlNroReq)
                End If
                Me.Close()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the result re-runs the full layout, since group visibility and OK depend on it.
    ''' </summary>
    Private Sub prResultado_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prResultado.SelectedIndexChanged
        Try
            montaTela()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the date field re-runs the layout.
    ''' </summary>
    Private Sub prDataRecolheHomolog_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles prDataRecolheHomolog.Leave
        Try
            montaTela()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes True as the first argument, where the lazy tab load passes False.
    ''' </summary>
    Private Sub prListaProcessos_BotaoMaisClick() Handles prListaProcessos.BotaoMaisClick
        Try
            If mRecExecED.recCnhED IsNot Nothing Then
                listaProcessos(True, mRecExecED.recCnhED.codIndivKgid251)
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Empty text leaves the comparison False. Non-numeric text makes CLng throw, and the error is
    ''' handled like any other exception here.
    ''' </summary>
    Private Sub prNroFormCnhIdent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim liValor As Boolean
            liValor = False
            If prNroFormCnhIdent.Text <> String.Empty Then
                liValor = (CLng(prNroFormCnhIdent.Text) = mRecExecED.recCnhED.cnhNroForm)
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the request without executing a result. The form closes and reports success only
    ''' when Encaminhar2 returns True.
    ''' </summary>
    Private Sub btnEncaminhar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncaminhar.Click
        Try
            If moGpdReq.Encaminhar2(mlNroReq) Then
                mbOK = True
                Me.Close()
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Calls encaminha with False, while the OK button's DETRA path passes True.
    ''' </summary>
    Private Sub btnVerifiarDestino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerifiarDestino.Click
        Try
            Me.encaminha(False)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each flag is written as "SIM" or "NÃO" only when its Specified flag is set. An unspecified
    ''' flag leaves the label showing its earlier text. The destination label is always overwritten
    ''' with chaveInterna.
    ''' </summary>
    Private Sub montaPainelEncaminhamento(ByVal recParam As recParamEncamED)
        If recParam.cnhVencidaSpecified Then
            If recParam.cnhVencida Then
                prParamVencida.Text = "SIM"
            Else
                prParamVencida.Text = "NÃO"
            End If
        End If
        If recParam.cnhDanificadaSpecified Then
            If recParam.cnhDanificada Then
                prParamDanificada.Text = "SIM"
            Else
                prParamDanificada.Text = "NÃO"
            End If
        End If
        If recParam.ultimaViaEmitidaSpecified Then
            If recParam.ultimaViaEmitida Then
                prParamUltimaVia.Text = "SIM"
            Else
                prParamUltimaVia.Text = "NÃO"
            End If

        End If
        If recParam.processoAtivoGPNSpecified Then
            If recParam.processoAtivoGPN Then
                prParamProcessoGPN.Text = "SIM"
            Else
                prParamProcessoGPN.Text = "NÃO"
            End If
        End If
        If recParam.processoBloqueadoSpecified Then
            If recParam.processoBloqueado Then
                prParamBloqueado.Text = "SIM"
            Else
                prParamBloqueado.Text = "NÃO"
            End If
        End If
        prParamDestino.Text = recParam.chaveInterna
    End Sub

End Class
