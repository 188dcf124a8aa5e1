''' <summary>
''' A user control that takes one process progress record from the penalty-process details web
''' service and shows its fields, picking which fields to fill or hide from the record's event code.
''' The constructor runs four separate event-code checks, not an ElseIf chain. Each check either
''' fills its own group of fields or hides that group, so any one code hides the groups of all the
''' other checks. Once visibility is settled, PosicionarControles stacks the visible controls. Any
''' error on the way goes to JalsaRia.CFunGen.TrataErro.
''' </summary>
Public Class ucInstauracao

    Public Sub New(ByVal andamentoProc As ZALVORO.GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' With a Nothing record, no field is filled or hidden, but the layout still runs over
            ' the designer's visible controls.
            If Not andamentoProc Is Nothing Then
                ' Covers the delivery date, the defence deadline and the delivery form; for any
                ' other code, all three are hidden in the Else branch.
                If andamentoProc.eventoED.codEvento = 109 Then
                    prDataNotificacao.Text = andamentoProc.dthEvento.ToShortDateString
                    If Not andamentoProc.detalhesResultadoED Is Nothing AndAlso Not andamentoProc.detalhesResultadoED.defesaRecursoED Is Nothing Then
                        ' The deadline is shown only when the service marks it as specified, so an
                        ' unset date never appears.
                        If andamentoProc.detalhesResultadoED.defesaRecursoED.dthLimiteSpecified Then
                            prDataLimDefesa.Text = andamentoProc.detalhesResultadoED.defesaRecursoED.dthLimite.ToShortDateString
                        End If
                    End If
                    If Not andamentoProc.detalhesResultadoED Is Nothing AndAlso Not andamentoProc.detalhesResultadoED.valorCampoLista Is Nothing Then
                        For Each valorCampo As ZALVORO.GpnDetalhesProcessoPenalidadeWS.valorCampoED In andamentoProc.detalhesResultadoED.valorCampoLista
                            ' Values 1 to 4 map to a text, and any other positive value leaves the
                            ' field unchanged. The loop does not stop at a match, so the last
                            ' mapped item wins: values 2 then 4 show "Tácita".
                            If valorCampo.valorNum > 0 Then
                                Select Case valorCampo.valorNum
                                    Case 1
                                        prFormaNotificacao.Text = "Postal"
                                    Case 2
                                        prFormaNotificacao.Text = "Pessoal"
                                    Case 3
                                        prFormaNotificacao.Text = "Edital"
                                    Case 4
                                        prFormaNotificacao.Text = "Tácita"
                                End Select
                            End If
                        Next
                    End If
                Else
                    prDataLimDefesa.Visible = False
                    prDataNotificacao.Visible = False
                    prFormaNotificacao.Visible = False
                End If

                If andamentoProc.eventoED.codEvento = 104 Then
                    If Not andamentoProc.detalhesResultadoED Is Nothing Then
                        If Not andamentoProc.detalhesResultadoED.valorCampoLista Is Nothing Then
                            ' Every item is scanned, and the last one with a non-empty valorTxt
                            ' sets prMotivo. In Visual Basic a Nothing string equals String.Empty,
                            ' so items with Nothing text are skipped.
                            For x As Integer = 0 To andamentoProc.detalhesResultadoED.valorCampoLista.Length - 1
                                If andamentoProc.detalhesResultadoED.valorCampoLista(x).valorTxt <> String.Empty Then
                                    prMotivo.Text = andamentoProc.detalhesResultadoED.valorCampoLista(x).valorTxt
                                End If
                            Next
                        End If
                    End If
                End If
                ' Codes 105, 106 and 107 share the edital fields. If documentoArmazenadoED or
                ' editalED is Nothing, these fields stay visible but unfilled, because the hiding
                ' is only in the Else branch.
                If andamentoProc.eventoED.codEvento = 105 Or andamentoProc.eventoED.codEvento = 106 Or andamentoProc.eventoED.codEvento = 107 Then
                    If Not andamentoProc.documentoArmazenadoED Is Nothing Then
                        If Not andamentoProc.documentoArmazenadoED.editalED Is Nothing Then
                            With andamentoProc.documentoArmazenadoED.editalED
                                prCodEdital.Text = .codEditalFormatado

                                ' Each timestamp is written only when its Specified flag is set;
                                ' otherwise the field keeps its designer text.
                                If .dthCancelamentoSpecified Then
                                    prDthCancelamento.Text = .dthCancelamento.ToString("dd/MM/yyyy HH:mm:ss")
                                End If
                                If .dthConfirmacaoSpecified Then
                                    prDthConfirmacao.Text = .dthConfirmacao.ToString("dd/MM/yyyy HH:mm:ss")
                                End If
                                If .dthGeracaoSpecified Then
                                    prDthGeracao.Text = .dthGeracao.ToString("dd/MM/yyyy HH:mm:ss")
                                End If
                                If .dthPublicacaoSpecified Then
                                    prDthPublicacao.Text = .dthPublicacao.ToString("dd/MM/yyyy")
                                End If
                                prLocalPublicacao.Text = .localPublicacao
                                prQtdNotif.Text = .qtdGerada
                            End With

                            ' For 105, the publication date and place have just been filled, but
                            ' they are hidden here, so only the other edital fields show.
                            If andamentoProc.eventoED.codEvento = 105 Then
                                prDthPublicacao.Visible = False
                                prLocalPublicacao.Visible = False
                            End If
                        End If
                    End If
                Else
                    prCodEdital.Visible = False
                    prDthCancelamento.Visible = False
                    prDthConfirmacao.Visible = False
                    prDthGeracao.Visible = False
                    prDthPublicacao.Visible = False
                    prLocalPublicacao.Visible = False
                    prQtdNotif.Visible = False
                End If

                If andamentoProc.eventoED.codEvento = 116 Then
                    If Not andamentoProc.detalhesResultadoED Is Nothing Then
                        If Not andamentoProc.detalhesResultadoED.valorCampoLista Is Nothing Then

                            For x As Integer = 0 To andamentoProc.detalhesResultadoED.valorCampoLista.Length - 1
                                ' An item counts if it has either text or a non-zero number. Its
                                ' nroIntCampoAndamento then picks the target field: 1 goes to the
                                ' reason, 61 to the protocol and 51 to the remark.
                                If andamentoProc.detalhesResultadoED.valorCampoLista(x).valorTxt <> String.Empty Or andamentoProc.detalhesResultadoED.valorCampoLista(x).valorNum <> 0 Then
                                    If andamentoProc.detalhesResultadoED.valorCampoLista(x).nroIntCampoAndamento = 1 Then
                                        prMotivo.Text = andamentoProc.detalhesResultadoED.valorCampoLista(x).valorTxt
                                    ElseIf andamentoProc.detalhesResultadoED.valorCampoLista(x).nroIntCampoAndamento = 61 Then
                                        ' Protocol numbers add up across items. Two items with 61,
                                        ' holding 123 and then 456, give "123 - 456". Both
                                        ' branches set the same label.
                                        If prNroProtocGPD.Text <> "" Then
                                            prNroProtocGPD.LabelText = "Protocolo Recurso AIT: "
                                            prNroProtocGPD.Text = prNroProtocGPD.Text & " - " & andamentoProc.detalhesResultadoED.valorCampoLista(x).valorNum
                                        Else
                                            prNroProtocGPD.LabelText = "Protocolo Recurso AIT: "
                                            prNroProtocGPD.Text = andamentoProc.detalhesResultadoED.valorCampoLista(x).valorNum
                                        End If
                                    ElseIf andamentoProc.detalhesResultadoED.valorCampoLista(x).nroIntCampoAndamento = 51 Then
                                        ' The remark is filled, and the panel widened to 800 with
                                        ' it, only while goGeral.MTM.TeltalixLogado is true.
                                        ' Otherwise it stays empty and is hidden below.
                                        If goGeral.MTM.TeltalixLogado Then
                                            prObs.Width = 800
                                            Me.Width = 800
                                            prObs.Text = andamentoProc.detalhesResultadoED.valorCampoLista(x).valorTxt
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    End If
                Else
                    ' The remark is hidden for other codes, and prMotivo is left to the empty-text
                    ' check below.
                    prNroProtocGPD.Visible = False
                    prObs.Visible = False
                End If

                ' These run after all four checks, whatever the code, so a reason or remark that
                ' got no text is hidden even under 104 or 116.
                If prObs.Text = "" Then prObs.Visible = False
                If prMotivo.Text = "" Then prMotivo.Visible = False
            End If

            ' Must come after every visibility change, because the layout skips hidden controls.
            PosicionarControles()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PosicionarControles()
        Try
            Dim controlePai As Windows.Forms.Control
            Dim posicaoY As Integer
            ' Goes in Controls collection order. The first visible control sits at y = 17, and
            ' each later one sits 26 below the one before it, all at x = 14. Three visible
            ' controls land at 17, 43 and 69. Hidden controls keep their old positions.
            For Each control As Windows.Forms.Control In Controls
                If control.Visible Then
                    If Not controlePai Is Nothing Then
                        posicaoY = controlePai.Location.Y + 26
                    Else
                        posicaoY = 17
                    End If
                    control.Location = New Point(14, posicaoY)
                    controlePai = control
                End If
            Next

        Catch ex As Exception
            ' The wrapped exception keeps the original as InnerException and goes up to the
            ' constructor's handler.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


End Class
