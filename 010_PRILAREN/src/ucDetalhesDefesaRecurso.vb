' A user control that shows the defence or appeal details of a penalty process.
' SetDetalhesResultado stores the result data and calls PopularTela, which sets the labels, the
' protocol text, the observation and the motive from that data. SetDetalhesResultOper instead
' hides every field except the observation box. PopularTela may take a protocol number from the
' field list and show btnRecurso, whose click passes that number to the object returned by
' CriaCGIDRecursos.
Imports ZALVORO
Imports JalsaRia


Public Class ucDetalhesDefesaRecurso


    ''' <summary>
    ''' Set only by SetDetalhesResultado and read only by PopularTela; SetDetalhesResultOper leaves
    ''' it untouched.
    ''' </summary>
    Private moDetalhesResultadoED As GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED
    ''' <summary>
    ''' Filled by PopularTela from field 53 when the event is 401 or 501; it stays 0 if no such
    ''' entry exists, and btnRecurso_Click sends it as text.
    ''' </summary>
    Private mlNroProtocoloSit As Long
    ''' <summary>
    ''' PopularTela reads this to decide whether btnRecurso can be shown, so it is assigned before
    ''' PopularTela runs.
    ''' </summary>
    Private miCodEvento As Integer


    Public Sub SetDetalhesResultado(ByVal detalhesResultadoED As GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED, ByVal codEvento As Integer)

        Try

            Me.moDetalhesResultadoED = New GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED
            ' The control keeps its own instance, passed with the caller's object to
            ' CFunGen.ClonarObjeto, rather than storing the caller's reference.
            CFunGen.ClonarObjeto(moDetalhesResultadoED, detalhesResultadoED)

            miCodEvento = codEvento

            PopularTela()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub SetDetalhesResultOper(ByVal codEvento As Integer, ByVal codGddResultOper As Integer)

        Try

            miCodEvento = codEvento

            ' True only when codEvento is 424 or 524; for any other event txtObs keeps whatever
            ' text it already had.
            If Not (codEvento <> 424 And codEvento <> 524) Then
                If codGddResultOper = 17 Then
                    txtObs.Text = "Tentativa não confirmada"
                Else
                    txtObs.Text = "Requerimento confirmado"
                End If
            End If

            ' This layout shows only the observation box, moved to the top-left corner of the
            ' control.
            prMotivo.Visible = False
            txtProtocolo.Visible = False
            txtRecorrente.Visible = False
            txtTipoDefesa.Visible = False
            btnRecurso.Visible = False

            txtObs.Visible = True
            txtObs.Location = New Point(14, 14)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub PopularTela()

        Try

            Dim blnRecurso As Boolean = False

            If Not moDetalhesResultadoED Is Nothing Then
                If Not moDetalhesResultadoED.defesaRecursoED Is Nothing Then

                    With moDetalhesResultadoED.defesaRecursoED
                        Dim sTipoDefesaRecurso As String = String.Empty

                        If .codGddTpDefesaRecurso = 1 Then
                            ' The prefix depends on the penalty process type, so
                            ' processoPenalidadeED must be set whenever the type code is 1, 2 or
                            ' 3.
                            If .processoPenalidadeED.codTpProcPenl = 22 Or .processoPenalidadeED.codTpProcPenl = 23 Or .processoPenalidadeED.codTpProcPenl = 24 Then
                                sTipoDefesaRecurso = "PCD"
                            ElseIf .processoPenalidadeED.codTpProcPenl = 25 Then
                                sTipoDefesaRecurso = "DAG"
                            Else
                                sTipoDefesaRecurso = "PSD"
                            End If
                            txtTipoDefesa.LabelText = "Tipo de Defesa:"
                            txtObs.LabelText = "Observação HAB: "
                            ' When the appellant field is hidden, the observation box moves up
                            ' into its place so no gap is left.
                            txtObs.Top = txtRecorrente.Top
                            txtRecorrente.Visible = False
                        ElseIf .codGddTpDefesaRecurso = 2 Then
                            If .processoPenalidadeED.codTpProcPenl = 22 Or .processoPenalidadeED.codTpProcPenl = 23 Or .processoPenalidadeED.codTpProcPenl = 24 Then
                                sTipoDefesaRecurso = "PCR"
                            Else
                                sTipoDefesaRecurso = "PSR"
                            End If
                            txtTipoDefesa.LabelText = "Tipo de Recurso:"
                            txtObs.Top = txtRecorrente.Top
                            txtRecorrente.Visible = False
                        ElseIf .codGddTpDefesaRecurso = 3 Then
                            If .processoPenalidadeED.codTpProcPenl = 22 Or .processoPenalidadeED.codTpProcPenl = 23 Or .processoPenalidadeED.codTpProcPenl = 24 Then
                                sTipoDefesaRecurso = "PCR"
                            Else
                                sTipoDefesaRecurso = "PSR"
                            End If
                            txtTipoDefesa.LabelText = "Tipo de Recurso:"
                            ' The appellant field stays visible only when indRecurso2 is "O" in
                            ' either case; Nothing or any other value hides it.
                            If Not (.indRecurso2 Is Nothing) Then
                                If .indRecurso2.ToUpper = "O" Then
                                    txtRecorrente.Text = "OTR - Órgão de Trânsito"
                                Else
                                    txtObs.Top = txtRecorrente.Top
                                    txtRecorrente.Visible = False
                                End If
                            Else
                                txtObs.Top = txtRecorrente.Top
                                txtRecorrente.Visible = False
                            End If
                        End If


                        ' The label shows the domain description of the type code, while
                        ' sTipoDefesaRecurso is used only as the protocol prefix. A type code
                        ' other than 1, 2 or 3 leaves that prefix empty.
                        txtTipoDefesa.Text = goTrataBD.DescrDominio("GPNTPDEFESARECURSO", .codGddTpDefesaRecurso)

                        If .dthDefesaRecursoSpecified Then
                            prMotivo.Text = "Data: " & .dthDefesaRecurso.ToString("dd/MM/yyyy")
                        End If

                        ' For example, type 1 with process type 22 and protocol 123456789012
                        ' displays "PCD1234/5678901-2".
                        txtProtocolo.Text = sTipoDefesaRecurso & .nroProtocoloGpd.ToString("####/#######-#")

                        If Not moDetalhesResultadoED.valorCampoLista Is Nothing Then
                            If moDetalhesResultadoED.valorCampoLista.Length > 0 Then
                                For i As Integer = 0 To moDetalhesResultadoED.valorCampoLista.Length - 1
                                    If Not moDetalhesResultadoED.valorCampoLista(i).valorTxt Is Nothing Then


                                        If moDetalhesResultadoED.valorCampoLista(i).nroIntCampoAndamento = 1 Then

                                            ' A value that contains "/" replaces the whole motive
                                            ' text, dropping the "Data:" prefix. A value without
                                            ' "/" is added after " - ", so the date stays in
                                            ' front.
                                            If moDetalhesResultadoED.valorCampoLista(i).valorTxt.Contains("/") Then
                                                prMotivo.Text = moDetalhesResultadoED.valorCampoLista(i).valorTxt
                                            Else
                                                prMotivo.Text &= " - " & moDetalhesResultadoED.valorCampoLista(i).valorTxt
                                            End If

                                        ElseIf moDetalhesResultadoED.valorCampoLista(i).nroIntCampoAndamento = 54 Then
                                            ' Fields 54 and 51 both write the observation, so
                                            ' whichever comes later in the list wins.
                                            txtObs.Visible = True
                                            txtObs.Text = moDetalhesResultadoED.valorCampoLista(i).valorTxt

                                        ElseIf moDetalhesResultadoED.valorCampoLista(i).nroIntCampoAndamento = 51 Then
                                            txtObs.Visible = True
                                            txtObs.Text = moDetalhesResultadoED.valorCampoLista(i).valorTxt


                                        End If

                                    End If

                                    ' This check runs even when valorTxt is Nothing, because it
                                    ' reads valorNum. If several entries match, the last one sets
                                    ' the protocol.
                                    If moDetalhesResultadoED.valorCampoLista(i).nroIntCampoAndamento = 53 Then
                                        If miCodEvento = 401 Or miCodEvento = 501 Then
                                            blnRecurso = True
                                            mlNroProtocoloSit = moDetalhesResultadoED.valorCampoLista(i).valorNum
                                        End If
                                    End If

                                Next
                            End If

                        End If

                        ' Runs whenever defesaRecursoED is present, so with no field list, or no
                        ' matching entry, the button is hidden.
                        btnRecurso.Visible = blnRecurso

                    End With

                End If
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub btnRecurso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecurso.Click
        Dim loAutomodulo As Object = Nothing
        Dim oGidRecGeral As Object = Nothing

        Try
            ' Without the permission the click does nothing and shows no message.
            If goGeral.SCA.PossuiPerm2("SIT", "PROC-CS") Then
                loAutomodulo = goGeral.PegaAutoModulo("PRAGIDREC")

                If Not loAutomodulo Is Nothing Then
                    ' loAutomodulo and oGidRecGeral are typed Object, so these member calls are
                    ' bound only at run time.
                    oGidRecGeral = loAutomodulo.CEspecifica.CriaCGIDRecursos()

                    If oGidRecGeral Is Nothing Then
                        goGeral.FunGen.Aviso("Não foi possível carregar a classe GIDRecursos.")
                        Exit Sub
                    End If

                    oGidRecGeral.CarregaProcDetalhes(mlNroProtocoloSit.ToString())
                Else
                    goGeral.FunGen.Aviso("Automodulo PRAGIDRECURSO não carregado!")
                End If

            End If

        Catch ex As Exception
            ' Errors here go to CFunGen.TrataErro and are not rethrown, unlike the other methods,
            ' which rethrow to the caller.
            CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
